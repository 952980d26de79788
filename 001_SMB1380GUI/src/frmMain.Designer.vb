<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdCharger = New System.Windows.Forms.Button()
        Me.cmdRevID = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblDongleStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPartStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPartRevision = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblCSIR = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lnkWebsite = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.imlMain = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdResetDongle = New System.Windows.Forms.Button()
        Me.cmdUserSettings = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cmdFGOTP = New System.Windows.Forms.Button()
        Me.grpModules = New System.Windows.Forms.GroupBox()
        Me.cmdADC = New System.Windows.Forms.Button()
        Me.grpOptions = New System.Windows.Forms.GroupBox()
        Me.cmdVerifyCSIR = New System.Windows.Forms.Button()
        Me.cmdWriteCSIR = New System.Windows.Forms.Button()
        Me.cmdGP = New System.Windows.Forms.Button()
        Me.cmdJira = New System.Windows.Forms.Button()
        Me.cmdLoadConfigFile = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCloseForms = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOTPBurnInstructions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemRevHistory = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportBugRequestNewFeatureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblEngineeringMode = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.cmdTestI2C = New System.Windows.Forms.Button()
        Me.lblSlaveAddressRead = New System.Windows.Forms.Label()
        Me.lblSlaveAddressWrite = New System.Windows.Forms.Label()
        Me.cmdFindNextSlaveAddress = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmdFindSlaveAddress = New System.Windows.Forms.Button()
        Me.lblA0 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.lblSA0 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblSA1 = New System.Windows.Forms.Label()
        Me.lblSA2 = New System.Windows.Forms.Label()
        Me.lblSA3 = New System.Windows.Forms.Label()
        Me.cboSlaveAddress = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.grpModules.SuspendLayout()
        Me.grpOptions.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCharger
        '
        Me.cmdCharger.BackColor = System.Drawing.Color.Transparent
        Me.cmdCharger.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCharger.Location = New System.Drawing.Point(13, 31)
        Me.cmdCharger.Name = "cmdCharger"
        Me.cmdCharger.Size = New System.Drawing.Size(103, 37)
        Me.cmdCharger.TabIndex = 0
        Me.cmdCharger.Text = "CHARGER"
        Me.cmdCharger.UseVisualStyleBackColor = False
        '
        'cmdRevID
        '
        Me.cmdRevID.BackColor = System.Drawing.Color.Transparent
        Me.cmdRevID.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRevID.Location = New System.Drawing.Point(304, 31)
        Me.cmdRevID.Name = "cmdRevID"
        Me.cmdRevID.Size = New System.Drawing.Size(103, 37)
        Me.cmdRevID.TabIndex = 10
        Me.cmdRevID.Text = "REVID"
        Me.cmdRevID.UseVisualStyleBackColor = False
        Me.cmdRevID.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.evnezo
        Me.PictureBox1.Location = New System.Drawing.Point(520, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(14, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 29)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "SMB1380 GUI"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblDongleStatus, Me.lblPartStatus, Me.lblPartRevision, Me.lblCSIR, Me.lnkWebsite})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 286)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(732, 22)
        Me.StatusStrip1.TabIndex = 58
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblDongleStatus
        '
        Me.lblDongleStatus.AutoSize = False
        Me.lblDongleStatus.AutoToolTip = True
        Me.lblDongleStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblDongleStatus.ForeColor = System.Drawing.Color.Red
        Me.lblDongleStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDongleStatus.Name = "lblDongleStatus"
        Me.lblDongleStatus.Size = New System.Drawing.Size(175, 17)
        Me.lblDongleStatus.Text = "Dongle Status: Disconnected"
        Me.lblDongleStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPartStatus
        '
        Me.lblPartStatus.ForeColor = System.Drawing.Color.Red
        Me.lblPartStatus.Name = "lblPartStatus"
        Me.lblPartStatus.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblPartStatus.Size = New System.Drawing.Size(109, 17)
        Me.lblPartStatus.Text = "Part Status: "
        '
        'lblPartRevision
        '
        Me.lblPartRevision.ForeColor = System.Drawing.Color.Green
        Me.lblPartRevision.Name = "lblPartRevision"
        Me.lblPartRevision.Size = New System.Drawing.Size(61, 17)
        Me.lblPartRevision.Text = "Part Rev:"
        '
        'lblCSIR
        '
        Me.lblCSIR.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblCSIR.ForeColor = System.Drawing.Color.Green
        Me.lblCSIR.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.lblCSIR.Name = "lblCSIR"
        Me.lblCSIR.Size = New System.Drawing.Size(42, 17)
        Me.lblCSIR.Text = "CSIR:"
        '
        'lnkWebsite
        '
        Me.lnkWebsite.IsLink = True
        Me.lnkWebsite.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnkWebsite.Name = "lnkWebsite"
        Me.lnkWebsite.Size = New System.Drawing.Size(305, 17)
        Me.lnkWebsite.Spring = True
        Me.lnkWebsite.Text = "www.vendor.example"
        Me.lnkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'imlMain
        '
        Me.imlMain.ImageStream = CType(resources.GetObject("imlMain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlMain.TransparentColor = System.Drawing.Color.Transparent
        Me.imlMain.Images.SetKeyName(0, "summit.ico")
        Me.imlMain.Images.SetKeyName(1, "smallsuccess.gif")
        Me.imlMain.Images.SetKeyName(2, "smallfail.gif")
        Me.imlMain.Images.SetKeyName(3, "refresh.ico")
        Me.imlMain.Images.SetKeyName(4, "open.ico")
        Me.imlMain.Images.SetKeyName(5, "save.ico")
        Me.imlMain.Images.SetKeyName(6, "printer.ico")
        Me.imlMain.Images.SetKeyName(7, "power-red.ico")
        Me.imlMain.Images.SetKeyName(8, "compare.ico")
        Me.imlMain.Images.SetKeyName(9, "refreshblue.ico")
        Me.imlMain.Images.SetKeyName(10, "EXIT.ico")
        Me.imlMain.Images.SetKeyName(11, "OKShield-icon.png")
        Me.imlMain.Images.SetKeyName(12, "openhex")
        Me.imlMain.Images.SetKeyName(13, "savehex")
        Me.imlMain.Images.SetKeyName(14, "printer")
        Me.imlMain.Images.SetKeyName(15, "settings")
        '
        'cmdResetDongle
        '
        Me.cmdResetDongle.BackColor = System.Drawing.Color.Transparent
        Me.cmdResetDongle.Location = New System.Drawing.Point(165, 26)
        Me.cmdResetDongle.Name = "cmdResetDongle"
        Me.cmdResetDongle.Size = New System.Drawing.Size(111, 37)
        Me.cmdResetDongle.TabIndex = 59
        Me.cmdResetDongle.Text = "Reset Dongle"
        Me.cmdResetDongle.UseVisualStyleBackColor = False
        '
        'cmdUserSettings
        '
        Me.cmdUserSettings.Location = New System.Drawing.Point(15, 26)
        Me.cmdUserSettings.Name = "cmdUserSettings"
        Me.cmdUserSettings.Size = New System.Drawing.Size(111, 37)
        Me.cmdUserSettings.TabIndex = 60
        Me.cmdUserSettings.Text = "Settings"
        Me.cmdUserSettings.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'cmdFGOTP
        '
        Me.cmdFGOTP.BackColor = System.Drawing.Color.Transparent
        Me.cmdFGOTP.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFGOTP.ForeColor = System.Drawing.Color.Maroon
        Me.cmdFGOTP.Location = New System.Drawing.Point(304, 192)
        Me.cmdFGOTP.Name = "cmdFGOTP"
        Me.cmdFGOTP.Size = New System.Drawing.Size(115, 37)
        Me.cmdFGOTP.TabIndex = 64
        Me.cmdFGOTP.Text = "FG OTP"
        Me.cmdFGOTP.UseVisualStyleBackColor = False
        Me.cmdFGOTP.Visible = False
        '
        'grpModules
        '
        Me.grpModules.Controls.Add(Me.cmdADC)
        Me.grpModules.Controls.Add(Me.cmdFGOTP)
        Me.grpModules.Controls.Add(Me.cmdRevID)
        Me.grpModules.Controls.Add(Me.cmdCharger)
        Me.grpModules.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpModules.Location = New System.Drawing.Point(15, 64)
        Me.grpModules.Name = "grpModules"
        Me.grpModules.Size = New System.Drawing.Size(416, 82)
        Me.grpModules.TabIndex = 66
        Me.grpModules.TabStop = False
        Me.grpModules.Text = "Select Module"
        '
        'cmdADC
        '
        Me.cmdADC.BackColor = System.Drawing.Color.Transparent
        Me.cmdADC.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdADC.Location = New System.Drawing.Point(162, 31)
        Me.cmdADC.Name = "cmdADC"
        Me.cmdADC.Size = New System.Drawing.Size(103, 37)
        Me.cmdADC.TabIndex = 65
        Me.cmdADC.Text = "ADC"
        Me.cmdADC.UseVisualStyleBackColor = False
        '
        'grpOptions
        '
        Me.grpOptions.Controls.Add(Me.cmdUserSettings)
        Me.grpOptions.Controls.Add(Me.cmdResetDongle)
        Me.grpOptions.Location = New System.Drawing.Point(12, 148)
        Me.grpOptions.Name = "grpOptions"
        Me.grpOptions.Size = New System.Drawing.Size(286, 77)
        Me.grpOptions.TabIndex = 67
        Me.grpOptions.TabStop = False
        '
        'cmdVerifyCSIR
        '
        Me.cmdVerifyCSIR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyCSIR.ForeColor = System.Drawing.Color.Maroon
        Me.cmdVerifyCSIR.Location = New System.Drawing.Point(27, 235)
        Me.cmdVerifyCSIR.Name = "cmdVerifyCSIR"
        Me.cmdVerifyCSIR.Size = New System.Drawing.Size(111, 37)
        Me.cmdVerifyCSIR.TabIndex = 70
        Me.cmdVerifyCSIR.Text = "Create/Verify CSIR"
        Me.cmdVerifyCSIR.UseVisualStyleBackColor = True
        Me.cmdVerifyCSIR.Visible = False
        '
        'cmdWriteCSIR
        '
        Me.cmdWriteCSIR.Enabled = False
        Me.cmdWriteCSIR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWriteCSIR.ForeColor = System.Drawing.Color.Maroon
        Me.cmdWriteCSIR.Location = New System.Drawing.Point(158, 235)
        Me.cmdWriteCSIR.Name = "cmdWriteCSIR"
        Me.cmdWriteCSIR.Size = New System.Drawing.Size(111, 37)
        Me.cmdWriteCSIR.TabIndex = 66
        Me.cmdWriteCSIR.Text = "Write CSIR To Part"
        Me.cmdWriteCSIR.UseVisualStyleBackColor = True
        Me.cmdWriteCSIR.Visible = False
        '
        'cmdGP
        '
        Me.cmdGP.BackColor = System.Drawing.Color.Transparent
        Me.cmdGP.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGP.ForeColor = System.Drawing.Color.Maroon
        Me.cmdGP.Location = New System.Drawing.Point(600, 235)
        Me.cmdGP.Name = "cmdGP"
        Me.cmdGP.Size = New System.Drawing.Size(120, 36)
        Me.cmdGP.TabIndex = 71
        Me.cmdGP.Text = "Launch GP GUI"
        Me.cmdGP.UseVisualStyleBackColor = False
        Me.cmdGP.Visible = False
        '
        'cmdJira
        '
        Me.cmdJira.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdJira.Location = New System.Drawing.Point(319, 235)
        Me.cmdJira.Name = "cmdJira"
        Me.cmdJira.Size = New System.Drawing.Size(120, 37)
        Me.cmdJira.TabIndex = 70
        Me.cmdJira.Text = "Submit new bug, feature request "
        Me.cmdJira.UseVisualStyleBackColor = True
        Me.cmdJira.Visible = False
        '
        'cmdLoadConfigFile
        '
        Me.cmdLoadConfigFile.Location = New System.Drawing.Point(319, 174)
        Me.cmdLoadConfigFile.Name = "cmdLoadConfigFile"
        Me.cmdLoadConfigFile.Size = New System.Drawing.Size(103, 37)
        Me.cmdLoadConfigFile.TabIndex = 69
        Me.cmdLoadConfigFile.Text = "Load Data File"
        Me.cmdLoadConfigFile.UseVisualStyleBackColor = True
        Me.cmdLoadConfigFile.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(732, 24)
        Me.MenuStrip1.TabIndex = 68
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCloseForms, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'mnuCloseForms
        '
        Me.mnuCloseForms.Name = "mnuCloseForms"
        Me.mnuCloseForms.Size = New System.Drawing.Size(200, 22)
        Me.mnuCloseForms.Text = "Close All Module Forms"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.mnuOTPBurnInstructions, Me.ToolStripMenuItem1, Me.ToolStripMenuItemRevHistory, Me.ReportBugRequestNewFeatureToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(246, 6)
        '
        'mnuOTPBurnInstructions
        '
        Me.mnuOTPBurnInstructions.Name = "mnuOTPBurnInstructions"
        Me.mnuOTPBurnInstructions.Size = New System.Drawing.Size(249, 22)
        Me.mnuOTPBurnInstructions.Text = "CSIR OTP Burn Instructions"
        Me.mnuOTPBurnInstructions.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem1.Text = "Engineering Mode"
        '
        'ToolStripMenuItemRevHistory
        '
        Me.ToolStripMenuItemRevHistory.Name = "ToolStripMenuItemRevHistory"
        Me.ToolStripMenuItemRevHistory.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItemRevHistory.Text = "View Revision History"
        Me.ToolStripMenuItemRevHistory.Visible = False
        '
        'ReportBugRequestNewFeatureToolStripMenuItem
        '
        Me.ReportBugRequestNewFeatureToolStripMenuItem.Name = "ReportBugRequestNewFeatureToolStripMenuItem"
        Me.ReportBugRequestNewFeatureToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ReportBugRequestNewFeatureToolStripMenuItem.Text = "Report Bug/Request New Feature"
        Me.ReportBugRequestNewFeatureToolStripMenuItem.Visible = False
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'lblEngineeringMode
        '
        Me.lblEngineeringMode.AutoSize = True
        Me.lblEngineeringMode.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngineeringMode.ForeColor = System.Drawing.Color.Red
        Me.lblEngineeringMode.Location = New System.Drawing.Point(223, 34)
        Me.lblEngineeringMode.Name = "lblEngineeringMode"
        Me.lblEngineeringMode.Size = New System.Drawing.Size(182, 23)
        Me.lblEngineeringMode.TabIndex = 69
        Me.lblEngineeringMode.Text = "Engineering Mode"
        Me.lblEngineeringMode.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.cmdTestI2C)
        Me.GroupBox12.Controls.Add(Me.lblSlaveAddressRead)
        Me.GroupBox12.Controls.Add(Me.lblSlaveAddressWrite)
        Me.GroupBox12.Controls.Add(Me.cmdFindNextSlaveAddress)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.cmdFindSlaveAddress)
        Me.GroupBox12.Controls.Add(Me.lblA0)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Controls.Add(Me.lblA1)
        Me.GroupBox12.Controls.Add(Me.lblA2)
        Me.GroupBox12.Controls.Add(Me.lblSA0)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.lblSA1)
        Me.GroupBox12.Controls.Add(Me.lblSA2)
        Me.GroupBox12.Controls.Add(Me.lblSA3)
        Me.GroupBox12.Controls.Add(Me.cboSlaveAddress)
        Me.GroupBox12.Controls.Add(Me.Label18)
        Me.GroupBox12.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox12.Location = New System.Drawing.Point(448, 69)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(272, 142)
        Me.GroupBox12.TabIndex = 239
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "I2C Slave Address Selection"
        '
        'cmdTestI2C
        '
        Me.cmdTestI2C.Location = New System.Drawing.Point(436, 197)
        Me.cmdTestI2C.Name = "cmdTestI2C"
        Me.cmdTestI2C.Size = New System.Drawing.Size(132, 29)
        Me.cmdTestI2C.TabIndex = 231
        Me.cmdTestI2C.Text = "Test I2C"
        Me.cmdTestI2C.UseVisualStyleBackColor = True
        '
        'lblSlaveAddressRead
        '
        Me.lblSlaveAddressRead.AutoSize = True
        Me.lblSlaveAddressRead.Location = New System.Drawing.Point(432, 173)
        Me.lblSlaveAddressRead.Name = "lblSlaveAddressRead"
        Me.lblSlaveAddressRead.Size = New System.Drawing.Size(89, 13)
        Me.lblSlaveAddressRead.TabIndex = 17
        Me.lblSlaveAddressRead.Text = "Slave Address"
        Me.lblSlaveAddressRead.Visible = False
        '
        'lblSlaveAddressWrite
        '
        Me.lblSlaveAddressWrite.AutoSize = True
        Me.lblSlaveAddressWrite.Location = New System.Drawing.Point(432, 152)
        Me.lblSlaveAddressWrite.Name = "lblSlaveAddressWrite"
        Me.lblSlaveAddressWrite.Size = New System.Drawing.Size(89, 13)
        Me.lblSlaveAddressWrite.TabIndex = 2
        Me.lblSlaveAddressWrite.Text = "Slave Address"
        Me.lblSlaveAddressWrite.Visible = False
        '
        'cmdFindNextSlaveAddress
        '
        Me.cmdFindNextSlaveAddress.Location = New System.Drawing.Point(159, 73)
        Me.cmdFindNextSlaveAddress.Name = "cmdFindNextSlaveAddress"
        Me.cmdFindNextSlaveAddress.Size = New System.Drawing.Size(104, 32)
        Me.cmdFindNextSlaveAddress.TabIndex = 8
        Me.cmdFindNextSlaveAddress.Text = "Find Next"
        Me.cmdFindNextSlaveAddress.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(734, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "..."
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(432, 119)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 12)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "START"
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(694, 73)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 13)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "R/W"
        '
        'cmdFindSlaveAddress
        '
        Me.cmdFindSlaveAddress.Location = New System.Drawing.Point(11, 73)
        Me.cmdFindSlaveAddress.Name = "cmdFindSlaveAddress"
        Me.cmdFindSlaveAddress.Size = New System.Drawing.Size(136, 32)
        Me.cmdFindSlaveAddress.TabIndex = 7
        Me.cmdFindSlaveAddress.Text = "Find Slave Address"
        Me.cmdFindSlaveAddress.UseVisualStyleBackColor = True
        '
        'lblA0
        '
        Me.lblA0.AutoEllipsis = True
        Me.lblA0.AutoSize = True
        Me.lblA0.ForeColor = System.Drawing.Color.Maroon
        Me.lblA0.Location = New System.Drawing.Point(672, 73)
        Me.lblA0.Name = "lblA0"
        Me.lblA0.Size = New System.Drawing.Size(14, 13)
        Me.lblA0.TabIndex = 7
        Me.lblA0.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(664, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "LSB"
        '
        'lblA1
        '
        Me.lblA1.AutoEllipsis = True
        Me.lblA1.AutoSize = True
        Me.lblA1.ForeColor = System.Drawing.Color.Maroon
        Me.lblA1.Location = New System.Drawing.Point(640, 73)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(14, 13)
        Me.lblA1.TabIndex = 6
        Me.lblA1.Text = "0"
        '
        'lblA2
        '
        Me.lblA2.AutoEllipsis = True
        Me.lblA2.AutoSize = True
        Me.lblA2.ForeColor = System.Drawing.Color.Blue
        Me.lblA2.Location = New System.Drawing.Point(608, 73)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(14, 13)
        Me.lblA2.TabIndex = 5
        Me.lblA2.Text = "0"
        '
        'lblSA0
        '
        Me.lblSA0.AutoEllipsis = True
        Me.lblSA0.AutoSize = True
        Me.lblSA0.ForeColor = System.Drawing.Color.Blue
        Me.lblSA0.Location = New System.Drawing.Point(576, 73)
        Me.lblSA0.Name = "lblSA0"
        Me.lblSA0.Size = New System.Drawing.Size(14, 13)
        Me.lblSA0.TabIndex = 4
        Me.lblSA0.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(472, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "MSB"
        '
        'lblSA1
        '
        Me.lblSA1.AutoEllipsis = True
        Me.lblSA1.AutoSize = True
        Me.lblSA1.ForeColor = System.Drawing.Color.Blue
        Me.lblSA1.Location = New System.Drawing.Point(544, 73)
        Me.lblSA1.Name = "lblSA1"
        Me.lblSA1.Size = New System.Drawing.Size(14, 13)
        Me.lblSA1.TabIndex = 3
        Me.lblSA1.Text = "0"
        '
        'lblSA2
        '
        Me.lblSA2.AutoEllipsis = True
        Me.lblSA2.AutoSize = True
        Me.lblSA2.ForeColor = System.Drawing.Color.Blue
        Me.lblSA2.Location = New System.Drawing.Point(512, 73)
        Me.lblSA2.Name = "lblSA2"
        Me.lblSA2.Size = New System.Drawing.Size(14, 13)
        Me.lblSA2.TabIndex = 2
        Me.lblSA2.Text = "0"
        '
        'lblSA3
        '
        Me.lblSA3.AutoEllipsis = True
        Me.lblSA3.AutoSize = True
        Me.lblSA3.ForeColor = System.Drawing.Color.Blue
        Me.lblSA3.Location = New System.Drawing.Point(480, 73)
        Me.lblSA3.Name = "lblSA3"
        Me.lblSA3.Size = New System.Drawing.Size(14, 13)
        Me.lblSA3.TabIndex = 1
        Me.lblSA3.Text = "0"
        '
        'cboSlaveAddress
        '
        Me.cboSlaveAddress.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSlaveAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSlaveAddress.FormattingEnabled = True
        Me.cboSlaveAddress.Location = New System.Drawing.Point(184, 38)
        Me.cboSlaveAddress.MaxDropDownItems = 16
        Me.cboSlaveAddress.Name = "cboSlaveAddress"
        Me.cboSlaveAddress.Size = New System.Drawing.Size(79, 21)
        Me.cboSlaveAddress.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(13, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 38)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "8-bit slave address for I2C read/write operations"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 17)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(266, 122)
        Me.ShapeContainer2.TabIndex = 16
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 722
        Me.LineShape15.X2 = 722
        Me.LineShape15.Y1 = 33
        Me.LineShape15.Y2 = 99
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 690
        Me.LineShape14.X2 = 690
        Me.LineShape14.Y1 = 33
        Me.LineShape14.Y2 = 99
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 658
        Me.LineShape13.X2 = 658
        Me.LineShape13.Y1 = 33
        Me.LineShape13.Y2 = 99
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 626
        Me.LineShape12.X2 = 626
        Me.LineShape12.Y1 = 33
        Me.LineShape12.Y2 = 99
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 594
        Me.LineShape11.X2 = 594
        Me.LineShape11.Y1 = 33
        Me.LineShape11.Y2 = 99
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 562
        Me.LineShape10.X2 = 562
        Me.LineShape10.Y1 = 33
        Me.LineShape10.Y2 = 99
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 530
        Me.LineShape9.X2 = 530
        Me.LineShape9.Y1 = 33
        Me.LineShape9.Y2 = 99
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 498
        Me.LineShape8.X2 = 498
        Me.LineShape8.Y1 = 33
        Me.LineShape8.Y2 = 99
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 467
        Me.LineShape7.X2 = 752
        Me.LineShape7.Y1 = 99
        Me.LineShape7.Y2 = 99
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 466
        Me.LineShape6.X2 = 752
        Me.LineShape6.Y1 = 33
        Me.LineShape6.Y2 = 33
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 466
        Me.LineShape5.X2 = 466
        Me.LineShape5.Y1 = 33
        Me.LineShape5.Y2 = 99
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 460
        Me.LineShape4.X2 = 465
        Me.LineShape4.Y1 = 89
        Me.LineShape4.Y2 = 89
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 439
        Me.LineShape3.X2 = 460
        Me.LineShape3.Y1 = 41
        Me.LineShape3.Y2 = 88
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 433
        Me.LineShape2.X2 = 438
        Me.LineShape2.Y1 = 41
        Me.LineShape2.Y2 = 41
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 433
        Me.LineShape1.X2 = 433
        Me.LineShape1.Y1 = 32
        Me.LineShape1.Y2 = 98
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(732, 308)
        Me.Controls.Add(Me.cmdWriteCSIR)
        Me.Controls.Add(Me.cmdVerifyCSIR)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.cmdGP)
        Me.Controls.Add(Me.cmdJira)
        Me.Controls.Add(Me.lblEngineeringMode)
        Me.Controls.Add(Me.cmdLoadConfigFile)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.grpOptions)
        Me.Controls.Add(Me.grpModules)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.grpModules.ResumeLayout(False)
        Me.grpOptions.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCharger As System.Windows.Forms.Button
    Friend WithEvents cmdRevID As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblDongleStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lnkWebsite As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents imlMain As System.Windows.Forms.ImageList
    Friend WithEvents cmdResetDongle As System.Windows.Forms.Button
    Friend WithEvents cmdUserSettings As System.Windows.Forms.Button
    Friend WithEvents lblPartStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblPartRevision As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdFGOTP As System.Windows.Forms.Button
    Friend WithEvents grpModules As System.Windows.Forms.GroupBox
    Friend WithEvents grpOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWriteCSIR As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemRevHistory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblEngineeringMode As System.Windows.Forms.Label
    Friend WithEvents mnuCloseForms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdLoadConfigFile As System.Windows.Forms.Button
    Friend WithEvents cmdVerifyCSIR As System.Windows.Forms.Button
    Friend WithEvents cmdGP As System.Windows.Forms.Button
    Friend WithEvents lblCSIR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuOTPBurnInstructions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportBugRequestNewFeatureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdJira As System.Windows.Forms.Button
    Friend WithEvents cmdADC As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlaveAddressRead As System.Windows.Forms.Label
    Friend WithEvents lblSlaveAddressWrite As System.Windows.Forms.Label
    Friend WithEvents cmdFindNextSlaveAddress As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmdFindSlaveAddress As System.Windows.Forms.Button
    Friend WithEvents lblA0 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents lblSA0 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblSA1 As System.Windows.Forms.Label
    Friend WithEvents lblSA2 As System.Windows.Forms.Label
    Friend WithEvents lblSA3 As System.Windows.Forms.Label
    Friend WithEvents cboSlaveAddress As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents cmdTestI2C As System.Windows.Forms.Button

End Class
