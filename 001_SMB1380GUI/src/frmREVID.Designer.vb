<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmREVID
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmREVID))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tbtnOpenFile = New System.Windows.Forms.ToolStripButton()
        Me.tbtnSaveFile = New System.Windows.Forms.ToolStripButton()
        Me.tbtnOptions1 = New System.Windows.Forms.ToolStripButton()
        Me.tbtnPrint = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToFileSummitUseOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbtnCompareFiles = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbtnQuit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblTitle = New System.Windows.Forms.ToolStripLabel()
        Me.lblLogo = New System.Windows.Forms.ToolStripLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblDongleStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPartStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblChecksum = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblHover = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.lnkWebsite = New System.Windows.Forms.ToolStripStatusLabel()
        Me.fraConfigRegs = New System.Windows.Forms.GroupBox()
        Me.llblIpCat = New System.Windows.Forms.LinkLabel()
        Me.cmdWriteRegisters = New System.Windows.Forms.Button()
        Me.cmdReadRegisters = New System.Windows.Forms.Button()
        Me.lblRegisterAttrib = New System.Windows.Forms.Label()
        Me.lblRegisterType = New System.Windows.Forms.Label()
        Me.cboRegisters = New System.Windows.Forms.ComboBox()
        Me.optFormatBin = New System.Windows.Forms.RadioButton()
        Me.optFormatHex = New System.Windows.Forms.RadioButton()
        Me.cmdDefaults = New System.Windows.Forms.Button()
        Me.optFormatDec = New System.Windows.Forms.RadioButton()
        Me.grdRegisters = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imlMain = New System.Windows.Forms.ImageList(Me.components)
        Me.tabStatus = New System.Windows.Forms.TabPage()
        Me.cmdRead = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLOT_ID_05_1_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_08_5_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_09_1_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_07_5_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_06_5_4 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_06_3_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_05_5_2 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_04_5_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_03_5_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_02_5_4 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_02_3_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_01_5_2 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_01_1_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_00_5_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblSPARE = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTP_REV = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblVARIANT = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblRFU = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblMETAL = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblALL_LAYER = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblTYPE = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblSUBTYPE = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblFAB_ID = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblWAFER_ID = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblX_COORD = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblY_COORD = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_11_5_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_10_5_4 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_10_3_0 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.lblLOT_ID_09_5_2 = New SMB1380GUI.BadgerControls.BadgerStatusLabel()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.SearchDescriptions1 = New SMB1380GUI.SearchDescriptions()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.fraConfigRegs.SuspendLayout()
        CType(Me.grdRegisters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStatus.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbtnOpenFile, Me.tbtnSaveFile, Me.tbtnOptions1, Me.tbtnPrint, Me.tbtnCompareFiles, Me.ToolStripSeparator3, Me.tbtnQuit, Me.ToolStripSeparator1, Me.lblTitle, Me.lblLogo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(830, 39)
        Me.ToolStrip1.TabIndex = 56
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tbtnOpenFile
        '
        Me.tbtnOpenFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnOpenFile.Image = My.Resources.Resources.openhex
        Me.tbtnOpenFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnOpenFile.Name = "tbtnOpenFile"
        Me.tbtnOpenFile.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnOpenFile.Size = New System.Drawing.Size(47, 36)
        Me.tbtnOpenFile.Text = "Load Hex File"
        Me.tbtnOpenFile.Visible = False
        '
        'tbtnSaveFile
        '
        Me.tbtnSaveFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnSaveFile.Image = My.Resources.Resources.savehex
        Me.tbtnSaveFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnSaveFile.Name = "tbtnSaveFile"
        Me.tbtnSaveFile.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnSaveFile.Size = New System.Drawing.Size(47, 36)
        Me.tbtnSaveFile.Text = "Save Hex File"
        Me.tbtnSaveFile.Visible = False
        '
        'tbtnOptions1
        '
        Me.tbtnOptions1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnOptions1.Image = My.Resources.Resources.settings
        Me.tbtnOptions1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnOptions1.Name = "tbtnOptions1"
        Me.tbtnOptions1.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnOptions1.Size = New System.Drawing.Size(47, 36)
        Me.tbtnOptions1.Text = " "
        Me.tbtnOptions1.ToolTipText = "Options"
        Me.tbtnOptions1.Visible = False
        '
        'tbtnPrint
        '
        Me.tbtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.PrintToFileSummitUseOnlyToolStripMenuItem})
        Me.tbtnPrint.Image = My.Resources.Resources.printer
        Me.tbtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnPrint.Name = "tbtnPrint"
        Me.tbtnPrint.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnPrint.Size = New System.Drawing.Size(59, 36)
        Me.tbtnPrint.Text = "Print To File"
        Me.tbtnPrint.Visible = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(238, 22)
        Me.ToolStripMenuItem2.Text = "Print To File"
        '
        'PrintToFileSummitUseOnlyToolStripMenuItem
        '
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Name = "PrintToFileSummitUseOnlyToolStripMenuItem"
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Text = "Print To File (Internal Use Only)"
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Visible = False
        '
        'tbtnCompareFiles
        '
        Me.tbtnCompareFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnCompareFiles.Image = My.Resources.Resources.compare1
        Me.tbtnCompareFiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnCompareFiles.Name = "tbtnCompareFiles"
        Me.tbtnCompareFiles.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnCompareFiles.Size = New System.Drawing.Size(47, 36)
        Me.tbtnCompareFiles.Text = "Compare Hex Files"
        Me.tbtnCompareFiles.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'tbtnQuit
        '
        Me.tbtnQuit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnQuit.Image = My.Resources.Resources.power_red1
        Me.tbtnQuit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnQuit.Name = "tbtnQuit"
        Me.tbtnQuit.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnQuit.Size = New System.Drawing.Size(47, 36)
        Me.tbtnQuit.Text = "Exit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator1.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.IsLink = True
        Me.lblTitle.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblTitle.LinkColor = System.Drawing.Color.Blue
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(100, 0, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(504, 23)
        Me.lblTitle.Tag = "http://intranet.example/PMI8950"
        Me.lblTitle.Text = "Talvavan Power Management Interface "
        Me.lblTitle.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'lblLogo
        '
        Me.lblLogo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblLogo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.lblLogo.Image = My.Resources.Resources.evnezo
        Me.lblLogo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.lblLogo.Size = New System.Drawing.Size(220, 35)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblDongleStatus, Me.lblPartStatus, Me.lblChecksum, Me.lblHover, Me.ToolStripProgressBar1, Me.lnkWebsite})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 642)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(830, 22)
        Me.StatusStrip1.TabIndex = 57
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblDongleStatus
        '
        Me.lblDongleStatus.AutoSize = False
        Me.lblDongleStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblDongleStatus.ForeColor = System.Drawing.Color.Red
        Me.lblDongleStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDongleStatus.Name = "lblDongleStatus"
        Me.lblDongleStatus.Size = New System.Drawing.Size(210, 17)
        Me.lblDongleStatus.Text = "Dongle Status: Disconnected"
        Me.lblDongleStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDongleStatus.ToolTipText = "Test TEST test"
        '
        'lblPartStatus
        '
        Me.lblPartStatus.ForeColor = System.Drawing.Color.Red
        Me.lblPartStatus.Name = "lblPartStatus"
        Me.lblPartStatus.Size = New System.Drawing.Size(79, 17)
        Me.lblPartStatus.Text = "Part Status: "
        '
        'lblChecksum
        '
        Me.lblChecksum.ForeColor = System.Drawing.Color.Maroon
        Me.lblChecksum.Name = "lblChecksum"
        Me.lblChecksum.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblChecksum.Size = New System.Drawing.Size(124, 17)
        Me.lblChecksum.Text = "Checksum: 0000"
        '
        'lblHover
        '
        Me.lblHover.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblHover.ForeColor = System.Drawing.Color.Maroon
        Me.lblHover.Name = "lblHover"
        Me.lblHover.Padding = New System.Windows.Forms.Padding(50, 0, 50, 0)
        Me.lblHover.Size = New System.Drawing.Size(272, 17)
        Me.lblHover.Spring = True
        Me.lblHover.Text = "Register Bit"
        Me.lblHover.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.MarqueeAnimationSpeed = 200
        Me.ToolStripProgressBar1.Maximum = 255
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ToolStripProgressBar1.Step = 20
        Me.ToolStripProgressBar1.Visible = False
        '
        'lnkWebsite
        '
        Me.lnkWebsite.IsLink = True
        Me.lnkWebsite.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnkWebsite.Name = "lnkWebsite"
        Me.lnkWebsite.Size = New System.Drawing.Size(125, 17)
        Me.lnkWebsite.Text = "www.vendor.example"
        Me.lnkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraConfigRegs
        '
        Me.fraConfigRegs.Controls.Add(Me.llblIpCat)
        Me.fraConfigRegs.Controls.Add(Me.cmdWriteRegisters)
        Me.fraConfigRegs.Controls.Add(Me.cmdReadRegisters)
        Me.fraConfigRegs.Controls.Add(Me.lblRegisterAttrib)
        Me.fraConfigRegs.Controls.Add(Me.lblRegisterType)
        Me.fraConfigRegs.Controls.Add(Me.cboRegisters)
        Me.fraConfigRegs.Controls.Add(Me.optFormatBin)
        Me.fraConfigRegs.Controls.Add(Me.optFormatHex)
        Me.fraConfigRegs.Controls.Add(Me.cmdDefaults)
        Me.fraConfigRegs.Controls.Add(Me.optFormatDec)
        Me.fraConfigRegs.Controls.Add(Me.grdRegisters)
        Me.fraConfigRegs.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fraConfigRegs.ForeColor = System.Drawing.Color.Maroon
        Me.fraConfigRegs.Location = New System.Drawing.Point(834, 49)
        Me.fraConfigRegs.Name = "fraConfigRegs"
        Me.fraConfigRegs.Size = New System.Drawing.Size(209, 566)
        Me.fraConfigRegs.TabIndex = 58
        Me.fraConfigRegs.TabStop = False
        Me.fraConfigRegs.Text = "Registers"
        '
        'llblIpCat
        '
        Me.llblIpCat.AutoSize = True
        Me.llblIpCat.Location = New System.Drawing.Point(150, 495)
        Me.llblIpCat.Name = "llblIpCat"
        Me.llblIpCat.Size = New System.Drawing.Size(43, 13)
        Me.llblIpCat.TabIndex = 71
        Me.llblIpCat.TabStop = True
        Me.llblIpCat.Text = "IPCAT"
        '
        'cmdWriteRegisters
        '
        Me.cmdWriteRegisters.ForeColor = System.Drawing.Color.Maroon
        Me.cmdWriteRegisters.Location = New System.Drawing.Point(110, 47)
        Me.cmdWriteRegisters.Name = "cmdWriteRegisters"
        Me.cmdWriteRegisters.Size = New System.Drawing.Size(86, 24)
        Me.cmdWriteRegisters.TabIndex = 63
        Me.cmdWriteRegisters.Text = "Write"
        Me.ToolTip1.SetToolTip(Me.cmdWriteRegisters, "Write current settings to the configuration registers (volatile)")
        Me.cmdWriteRegisters.UseVisualStyleBackColor = True
        '
        'cmdReadRegisters
        '
        Me.cmdReadRegisters.ForeColor = System.Drawing.Color.Maroon
        Me.cmdReadRegisters.Location = New System.Drawing.Point(9, 47)
        Me.cmdReadRegisters.Name = "cmdReadRegisters"
        Me.cmdReadRegisters.Size = New System.Drawing.Size(86, 24)
        Me.cmdReadRegisters.TabIndex = 62
        Me.cmdReadRegisters.Text = "Read"
        Me.ToolTip1.SetToolTip(Me.cmdReadRegisters, "Read the configurations registers")
        Me.cmdReadRegisters.UseVisualStyleBackColor = True
        '
        'lblRegisterAttrib
        '
        Me.lblRegisterAttrib.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRegisterAttrib.AutoSize = True
        Me.lblRegisterAttrib.Location = New System.Drawing.Point(6, 515)
        Me.lblRegisterAttrib.Name = "lblRegisterAttrib"
        Me.lblRegisterAttrib.Size = New System.Drawing.Size(44, 13)
        Me.lblRegisterAttrib.TabIndex = 1
        Me.lblRegisterAttrib.Text = "Label1"
        '
        'lblRegisterType
        '
        Me.lblRegisterType.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblRegisterType.AutoSize = True
        Me.lblRegisterType.Location = New System.Drawing.Point(6, 495)
        Me.lblRegisterType.Name = "lblRegisterType"
        Me.lblRegisterType.Size = New System.Drawing.Size(44, 13)
        Me.lblRegisterType.TabIndex = 2
        Me.lblRegisterType.Text = "Label2"
        '
        'cboRegisters
        '
        Me.cboRegisters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegisters.ForeColor = System.Drawing.Color.Maroon
        Me.cboRegisters.FormattingEnabled = True
        Me.cboRegisters.Location = New System.Drawing.Point(9, 467)
        Me.cboRegisters.Name = "cboRegisters"
        Me.cboRegisters.Size = New System.Drawing.Size(187, 21)
        Me.cboRegisters.TabIndex = 61
        '
        'optFormatBin
        '
        Me.optFormatBin.AutoSize = True
        Me.optFormatBin.ForeColor = System.Drawing.Color.Maroon
        Me.optFormatBin.Location = New System.Drawing.Point(131, 539)
        Me.optFormatBin.Name = "optFormatBin"
        Me.optFormatBin.Size = New System.Drawing.Size(62, 17)
        Me.optFormatBin.TabIndex = 4
        Me.optFormatBin.Text = "Binary"
        Me.optFormatBin.UseVisualStyleBackColor = True
        '
        'optFormatHex
        '
        Me.optFormatHex.AutoSize = True
        Me.optFormatHex.Checked = True
        Me.optFormatHex.ForeColor = System.Drawing.Color.Maroon
        Me.optFormatHex.Location = New System.Drawing.Point(9, 539)
        Me.optFormatHex.Name = "optFormatHex"
        Me.optFormatHex.Size = New System.Drawing.Size(47, 17)
        Me.optFormatHex.TabIndex = 3
        Me.optFormatHex.TabStop = True
        Me.optFormatHex.Text = "Hex"
        Me.optFormatHex.UseVisualStyleBackColor = True
        '
        'cmdDefaults
        '
        Me.cmdDefaults.ForeColor = System.Drawing.Color.Maroon
        Me.cmdDefaults.Location = New System.Drawing.Point(9, 17)
        Me.cmdDefaults.Name = "cmdDefaults"
        Me.cmdDefaults.Size = New System.Drawing.Size(187, 24)
        Me.cmdDefaults.TabIndex = 2
        Me.cmdDefaults.Text = "Load Standard Settings"
        Me.cmdDefaults.UseVisualStyleBackColor = True
        '
        'optFormatDec
        '
        Me.optFormatDec.AutoSize = True
        Me.optFormatDec.ForeColor = System.Drawing.Color.Maroon
        Me.optFormatDec.Location = New System.Drawing.Point(56, 539)
        Me.optFormatDec.Name = "optFormatDec"
        Me.optFormatDec.Size = New System.Drawing.Size(71, 17)
        Me.optFormatDec.TabIndex = 40
        Me.optFormatDec.Text = "Decimal"
        Me.optFormatDec.UseVisualStyleBackColor = True
        Me.optFormatDec.Visible = False
        '
        'grdRegisters
        '
        Me.grdRegisters.AllowUserToAddRows = False
        Me.grdRegisters.AllowUserToDeleteRows = False
        Me.grdRegisters.AllowUserToResizeColumns = False
        Me.grdRegisters.AllowUserToResizeRows = False
        Me.grdRegisters.BackgroundColor = System.Drawing.Color.White
        Me.grdRegisters.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grdRegisters.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRegisters.Location = New System.Drawing.Point(9, 80)
        Me.grdRegisters.MultiSelect = False
        Me.grdRegisters.Name = "grdRegisters"
        Me.grdRegisters.RowHeadersVisible = False
        Me.grdRegisters.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdRegisters.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdRegisters.ShowCellErrors = False
        Me.grdRegisters.ShowRowErrors = False
        Me.grdRegisters.Size = New System.Drawing.Size(187, 374)
        Me.grdRegisters.TabIndex = 36
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 600
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 2000
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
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
        'tabStatus
        '
        Me.tabStatus.BackColor = System.Drawing.Color.White
        Me.tabStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tabStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabStatus.Controls.Add(Me.cmdRead)
        Me.tabStatus.Controls.Add(Me.TableLayoutPanel2)
        Me.tabStatus.Controls.Add(Me.TableLayoutPanel1)
        Me.tabStatus.Location = New System.Drawing.Point(4, 24)
        Me.tabStatus.Name = "tabStatus"
        Me.tabStatus.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatus.Size = New System.Drawing.Size(788, 538)
        Me.tabStatus.TabIndex = 0
        Me.tabStatus.Text = "REVID"
        Me.tabStatus.UseVisualStyleBackColor = True
        '
        'cmdRead
        '
        Me.cmdRead.Location = New System.Drawing.Point(656, 494)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.Size = New System.Drawing.Size(108, 35)
        Me.cmdRead.TabIndex = 191
        Me.cmdRead.Text = "Read"
        Me.cmdRead.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.95744!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.04255!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_05_1_0, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_08_5_0, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_09_1_0, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_07_5_0, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_06_5_4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_06_3_0, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_05_5_2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_04_5_0, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_03_5_0, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_02_5_4, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_02_3_0, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_01_5_2, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_01_1_0, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLOT_ID_00_5_0, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSPARE, 0, 14)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(388, 30)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 15
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(376, 452)
        Me.TableLayoutPanel2.TabIndex = 190
        '
        'lblLOT_ID_05_1_0
        '
        Me.lblLOT_ID_05_1_0.AutoSize = True
        Me.lblLOT_ID_05_1_0.HiddenInGUI = False
        Me.lblLOT_ID_05_1_0.SettingIndex = 0
        Me.lblLOT_ID_05_1_0.Location = New System.Drawing.Point(3, 180)
        Me.lblLOT_ID_05_1_0.Name = "lblLOT_ID_05_1_0"
        Me.lblLOT_ID_05_1_0.NumOfBits = 0
        Me.lblLOT_ID_05_1_0.NumOfElements = 0
        Me.lblLOT_ID_05_1_0.PartFamilyList = Nothing
        Me.lblLOT_ID_05_1_0.PartModule = Nothing
        Me.lblLOT_ID_05_1_0.Register = CType(0, Long)
        Me.lblLOT_ID_05_1_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_05_1_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_05_1_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_05_1_0.StartingBit = 0
        Me.lblLOT_ID_05_1_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_05_1_0.TabIndex = 4
        Me.lblLOT_ID_05_1_0.Text = "lblLOT_ID_05_1_0"
        '
        'lblLOT_ID_08_5_0
        '
        Me.lblLOT_ID_08_5_0.AutoSize = True
        Me.lblLOT_ID_08_5_0.HiddenInGUI = False
        Me.lblLOT_ID_08_5_0.SettingIndex = 0
        Me.lblLOT_ID_08_5_0.Location = New System.Drawing.Point(3, 30)
        Me.lblLOT_ID_08_5_0.Name = "lblLOT_ID_08_5_0"
        Me.lblLOT_ID_08_5_0.NumOfBits = 0
        Me.lblLOT_ID_08_5_0.NumOfElements = 0
        Me.lblLOT_ID_08_5_0.PartFamilyList = Nothing
        Me.lblLOT_ID_08_5_0.PartModule = Nothing
        Me.lblLOT_ID_08_5_0.Register = CType(0, Long)
        Me.lblLOT_ID_08_5_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_08_5_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_08_5_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_08_5_0.StartingBit = 0
        Me.lblLOT_ID_08_5_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_08_5_0.TabIndex = 2
        Me.lblLOT_ID_08_5_0.Text = "lblLOT_ID_08_5_0"
        '
        'lblLOT_ID_09_1_0
        '
        Me.lblLOT_ID_09_1_0.AutoSize = True
        Me.lblLOT_ID_09_1_0.HiddenInGUI = False
        Me.lblLOT_ID_09_1_0.SettingIndex = 0
        Me.lblLOT_ID_09_1_0.Location = New System.Drawing.Point(3, 0)
        Me.lblLOT_ID_09_1_0.Name = "lblLOT_ID_09_1_0"
        Me.lblLOT_ID_09_1_0.NumOfBits = 0
        Me.lblLOT_ID_09_1_0.NumOfElements = 0
        Me.lblLOT_ID_09_1_0.PartFamilyList = Nothing
        Me.lblLOT_ID_09_1_0.PartModule = Nothing
        Me.lblLOT_ID_09_1_0.Register = CType(0, Long)
        Me.lblLOT_ID_09_1_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_09_1_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_09_1_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_09_1_0.StartingBit = 0
        Me.lblLOT_ID_09_1_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_09_1_0.TabIndex = 0
        Me.lblLOT_ID_09_1_0.Text = "lblLOT_ID_09_1_0"
        '
        'lblLOT_ID_07_5_0
        '
        Me.lblLOT_ID_07_5_0.AutoSize = True
        Me.lblLOT_ID_07_5_0.HiddenInGUI = False
        Me.lblLOT_ID_07_5_0.SettingIndex = 0
        Me.lblLOT_ID_07_5_0.Location = New System.Drawing.Point(3, 60)
        Me.lblLOT_ID_07_5_0.Name = "lblLOT_ID_07_5_0"
        Me.lblLOT_ID_07_5_0.NumOfBits = 0
        Me.lblLOT_ID_07_5_0.NumOfElements = 0
        Me.lblLOT_ID_07_5_0.PartFamilyList = Nothing
        Me.lblLOT_ID_07_5_0.PartModule = Nothing
        Me.lblLOT_ID_07_5_0.Register = CType(0, Long)
        Me.lblLOT_ID_07_5_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_07_5_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_07_5_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_07_5_0.StartingBit = 0
        Me.lblLOT_ID_07_5_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_07_5_0.TabIndex = 1
        Me.lblLOT_ID_07_5_0.Text = "lblLOT_ID_07_5_0"
        '
        'lblLOT_ID_06_5_4
        '
        Me.lblLOT_ID_06_5_4.AutoSize = True
        Me.lblLOT_ID_06_5_4.HiddenInGUI = False
        Me.lblLOT_ID_06_5_4.SettingIndex = 0
        Me.lblLOT_ID_06_5_4.Location = New System.Drawing.Point(3, 90)
        Me.lblLOT_ID_06_5_4.Name = "lblLOT_ID_06_5_4"
        Me.lblLOT_ID_06_5_4.NumOfBits = 0
        Me.lblLOT_ID_06_5_4.NumOfElements = 0
        Me.lblLOT_ID_06_5_4.PartFamilyList = Nothing
        Me.lblLOT_ID_06_5_4.PartModule = Nothing
        Me.lblLOT_ID_06_5_4.Register = CType(0, Long)
        Me.lblLOT_ID_06_5_4.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_06_5_4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_06_5_4.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_06_5_4.StartingBit = 0
        Me.lblLOT_ID_06_5_4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_06_5_4.TabIndex = 3
        Me.lblLOT_ID_06_5_4.Text = "lblLOT_ID_06_5_4"
        '
        'lblLOT_ID_06_3_0
        '
        Me.lblLOT_ID_06_3_0.AutoSize = True
        Me.lblLOT_ID_06_3_0.HiddenInGUI = False
        Me.lblLOT_ID_06_3_0.SettingIndex = 0
        Me.lblLOT_ID_06_3_0.Location = New System.Drawing.Point(3, 120)
        Me.lblLOT_ID_06_3_0.Name = "lblLOT_ID_06_3_0"
        Me.lblLOT_ID_06_3_0.NumOfBits = 0
        Me.lblLOT_ID_06_3_0.NumOfElements = 0
        Me.lblLOT_ID_06_3_0.PartFamilyList = Nothing
        Me.lblLOT_ID_06_3_0.PartModule = Nothing
        Me.lblLOT_ID_06_3_0.Register = CType(0, Long)
        Me.lblLOT_ID_06_3_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_06_3_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_06_3_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_06_3_0.StartingBit = 0
        Me.lblLOT_ID_06_3_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_06_3_0.TabIndex = 5
        Me.lblLOT_ID_06_3_0.Text = "lblLOT_ID_06_3_0"
        '
        'lblLOT_ID_05_5_2
        '
        Me.lblLOT_ID_05_5_2.AutoSize = True
        Me.lblLOT_ID_05_5_2.HiddenInGUI = False
        Me.lblLOT_ID_05_5_2.SettingIndex = 0
        Me.lblLOT_ID_05_5_2.Location = New System.Drawing.Point(3, 150)
        Me.lblLOT_ID_05_5_2.Name = "lblLOT_ID_05_5_2"
        Me.lblLOT_ID_05_5_2.NumOfBits = 0
        Me.lblLOT_ID_05_5_2.NumOfElements = 0
        Me.lblLOT_ID_05_5_2.PartFamilyList = Nothing
        Me.lblLOT_ID_05_5_2.PartModule = Nothing
        Me.lblLOT_ID_05_5_2.Register = CType(0, Long)
        Me.lblLOT_ID_05_5_2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_05_5_2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_05_5_2.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_05_5_2.StartingBit = 0
        Me.lblLOT_ID_05_5_2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_05_5_2.TabIndex = 6
        Me.lblLOT_ID_05_5_2.Text = "lblLOT_ID_05_5_2"
        '
        'lblLOT_ID_04_5_0
        '
        Me.lblLOT_ID_04_5_0.AutoSize = True
        Me.lblLOT_ID_04_5_0.HiddenInGUI = False
        Me.lblLOT_ID_04_5_0.SettingIndex = 0
        Me.lblLOT_ID_04_5_0.Location = New System.Drawing.Point(3, 210)
        Me.lblLOT_ID_04_5_0.Name = "lblLOT_ID_04_5_0"
        Me.lblLOT_ID_04_5_0.NumOfBits = 0
        Me.lblLOT_ID_04_5_0.NumOfElements = 0
        Me.lblLOT_ID_04_5_0.PartFamilyList = Nothing
        Me.lblLOT_ID_04_5_0.PartModule = Nothing
        Me.lblLOT_ID_04_5_0.Register = CType(0, Long)
        Me.lblLOT_ID_04_5_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_04_5_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_04_5_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_04_5_0.StartingBit = 0
        Me.lblLOT_ID_04_5_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_04_5_0.TabIndex = 8
        Me.lblLOT_ID_04_5_0.Text = "lblLOT_ID_04_5_0"
        '
        'lblLOT_ID_03_5_0
        '
        Me.lblLOT_ID_03_5_0.AutoSize = True
        Me.lblLOT_ID_03_5_0.HiddenInGUI = False
        Me.lblLOT_ID_03_5_0.SettingIndex = 0
        Me.lblLOT_ID_03_5_0.Location = New System.Drawing.Point(3, 240)
        Me.lblLOT_ID_03_5_0.Name = "lblLOT_ID_03_5_0"
        Me.lblLOT_ID_03_5_0.NumOfBits = 0
        Me.lblLOT_ID_03_5_0.NumOfElements = 0
        Me.lblLOT_ID_03_5_0.PartFamilyList = Nothing
        Me.lblLOT_ID_03_5_0.PartModule = Nothing
        Me.lblLOT_ID_03_5_0.Register = CType(0, Long)
        Me.lblLOT_ID_03_5_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_03_5_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_03_5_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_03_5_0.StartingBit = 0
        Me.lblLOT_ID_03_5_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_03_5_0.TabIndex = 7
        Me.lblLOT_ID_03_5_0.Text = "lblLOT_ID_03_5_0"
        '
        'lblLOT_ID_02_5_4
        '
        Me.lblLOT_ID_02_5_4.AutoSize = True
        Me.lblLOT_ID_02_5_4.HiddenInGUI = False
        Me.lblLOT_ID_02_5_4.SettingIndex = 0
        Me.lblLOT_ID_02_5_4.Location = New System.Drawing.Point(3, 270)
        Me.lblLOT_ID_02_5_4.Name = "lblLOT_ID_02_5_4"
        Me.lblLOT_ID_02_5_4.NumOfBits = 0
        Me.lblLOT_ID_02_5_4.NumOfElements = 0
        Me.lblLOT_ID_02_5_4.PartFamilyList = Nothing
        Me.lblLOT_ID_02_5_4.PartModule = Nothing
        Me.lblLOT_ID_02_5_4.Register = CType(0, Long)
        Me.lblLOT_ID_02_5_4.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_02_5_4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_02_5_4.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_02_5_4.StartingBit = 0
        Me.lblLOT_ID_02_5_4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_02_5_4.TabIndex = 12
        Me.lblLOT_ID_02_5_4.Text = "lblLOT_ID_02_5_4"
        '
        'lblLOT_ID_02_3_0
        '
        Me.lblLOT_ID_02_3_0.AutoSize = True
        Me.lblLOT_ID_02_3_0.HiddenInGUI = False
        Me.lblLOT_ID_02_3_0.SettingIndex = 0
        Me.lblLOT_ID_02_3_0.Location = New System.Drawing.Point(3, 300)
        Me.lblLOT_ID_02_3_0.Name = "lblLOT_ID_02_3_0"
        Me.lblLOT_ID_02_3_0.NumOfBits = 0
        Me.lblLOT_ID_02_3_0.NumOfElements = 0
        Me.lblLOT_ID_02_3_0.PartFamilyList = Nothing
        Me.lblLOT_ID_02_3_0.PartModule = Nothing
        Me.lblLOT_ID_02_3_0.Register = CType(0, Long)
        Me.lblLOT_ID_02_3_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_02_3_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_02_3_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_02_3_0.StartingBit = 0
        Me.lblLOT_ID_02_3_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_02_3_0.TabIndex = 11
        Me.lblLOT_ID_02_3_0.Text = "lblLOT_ID_02_3_0"
        '
        'lblLOT_ID_01_5_2
        '
        Me.lblLOT_ID_01_5_2.AutoSize = True
        Me.lblLOT_ID_01_5_2.HiddenInGUI = False
        Me.lblLOT_ID_01_5_2.SettingIndex = 0
        Me.lblLOT_ID_01_5_2.Location = New System.Drawing.Point(3, 330)
        Me.lblLOT_ID_01_5_2.Name = "lblLOT_ID_01_5_2"
        Me.lblLOT_ID_01_5_2.NumOfBits = 0
        Me.lblLOT_ID_01_5_2.NumOfElements = 0
        Me.lblLOT_ID_01_5_2.PartFamilyList = Nothing
        Me.lblLOT_ID_01_5_2.PartModule = Nothing
        Me.lblLOT_ID_01_5_2.Register = CType(0, Long)
        Me.lblLOT_ID_01_5_2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_01_5_2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_01_5_2.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_01_5_2.StartingBit = 0
        Me.lblLOT_ID_01_5_2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_01_5_2.TabIndex = 10
        Me.lblLOT_ID_01_5_2.Text = "lblLOT_ID_01_5_2"
        '
        'lblLOT_ID_01_1_0
        '
        Me.lblLOT_ID_01_1_0.AutoSize = True
        Me.lblLOT_ID_01_1_0.HiddenInGUI = False
        Me.lblLOT_ID_01_1_0.SettingIndex = 0
        Me.lblLOT_ID_01_1_0.Location = New System.Drawing.Point(3, 360)
        Me.lblLOT_ID_01_1_0.Name = "lblLOT_ID_01_1_0"
        Me.lblLOT_ID_01_1_0.NumOfBits = 0
        Me.lblLOT_ID_01_1_0.NumOfElements = 0
        Me.lblLOT_ID_01_1_0.PartFamilyList = Nothing
        Me.lblLOT_ID_01_1_0.PartModule = Nothing
        Me.lblLOT_ID_01_1_0.Register = CType(0, Long)
        Me.lblLOT_ID_01_1_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_01_1_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_01_1_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_01_1_0.StartingBit = 0
        Me.lblLOT_ID_01_1_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_01_1_0.TabIndex = 9
        Me.lblLOT_ID_01_1_0.Text = "lblLOT_ID_01_1_0"
        '
        'lblLOT_ID_00_5_0
        '
        Me.lblLOT_ID_00_5_0.AutoSize = True
        Me.lblLOT_ID_00_5_0.HiddenInGUI = False
        Me.lblLOT_ID_00_5_0.SettingIndex = 0
        Me.lblLOT_ID_00_5_0.Location = New System.Drawing.Point(3, 390)
        Me.lblLOT_ID_00_5_0.Name = "lblLOT_ID_00_5_0"
        Me.lblLOT_ID_00_5_0.NumOfBits = 0
        Me.lblLOT_ID_00_5_0.NumOfElements = 0
        Me.lblLOT_ID_00_5_0.PartFamilyList = Nothing
        Me.lblLOT_ID_00_5_0.PartModule = Nothing
        Me.lblLOT_ID_00_5_0.Register = CType(0, Long)
        Me.lblLOT_ID_00_5_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_00_5_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_00_5_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_00_5_0.StartingBit = 0
        Me.lblLOT_ID_00_5_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_00_5_0.TabIndex = 13
        Me.lblLOT_ID_00_5_0.Text = "lblLOT_ID_00_5_0"
        '
        'lblSPARE
        '
        Me.lblSPARE.AutoSize = True
        Me.lblSPARE.HiddenInGUI = False
        Me.lblSPARE.SettingIndex = 0
        Me.lblSPARE.Location = New System.Drawing.Point(3, 420)
        Me.lblSPARE.Name = "lblSPARE"
        Me.lblSPARE.NumOfBits = 0
        Me.lblSPARE.NumOfElements = 0
        Me.lblSPARE.PartFamilyList = Nothing
        Me.lblSPARE.PartModule = Nothing
        Me.lblSPARE.Register = CType(0, Long)
        Me.lblSPARE.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblSPARE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblSPARE.Size = New System.Drawing.Size(58, 13)
        Me.lblSPARE.StartingBit = 0
        Me.lblSPARE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblSPARE.TabIndex = 14
        Me.lblSPARE.Text = "lblSPARE"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 86.35015!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.64985!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTP_REV, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVARIANT, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRFU, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMETAL, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblALL_LAYER, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTYPE, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSUBTYPE, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFAB_ID, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWAFER_ID, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblX_COORD, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblY_COORD, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLOT_ID_11_5_0, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLOT_ID_10_5_4, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLOT_ID_10_3_0, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLOT_ID_09_5_2, 0, 14)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(28, 30)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 16
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(337, 481)
        Me.TableLayoutPanel1.TabIndex = 189
        '
        'lblTP_REV
        '
        Me.lblTP_REV.AutoSize = True
        Me.lblTP_REV.HiddenInGUI = False
        Me.lblTP_REV.SettingIndex = 0
        Me.lblTP_REV.Location = New System.Drawing.Point(3, 180)
        Me.lblTP_REV.Name = "lblTP_REV"
        Me.lblTP_REV.NumOfBits = 0
        Me.lblTP_REV.NumOfElements = 0
        Me.lblTP_REV.PartFamilyList = Nothing
        Me.lblTP_REV.PartModule = Nothing
        Me.lblTP_REV.Register = CType(0, Long)
        Me.lblTP_REV.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblTP_REV.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblTP_REV.Size = New System.Drawing.Size(64, 13)
        Me.lblTP_REV.StartingBit = 0
        Me.lblTP_REV.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblTP_REV.TabIndex = 4
        Me.lblTP_REV.Text = "lblTP_REV"
        '
        'lblVARIANT
        '
        Me.lblVARIANT.AutoSize = True
        Me.lblVARIANT.HiddenInGUI = False
        Me.lblVARIANT.SettingIndex = 0
        Me.lblVARIANT.Location = New System.Drawing.Point(3, 30)
        Me.lblVARIANT.Name = "lblVARIANT"
        Me.lblVARIANT.NumOfBits = 0
        Me.lblVARIANT.NumOfElements = 0
        Me.lblVARIANT.PartFamilyList = Nothing
        Me.lblVARIANT.PartModule = Nothing
        Me.lblVARIANT.Register = CType(0, Long)
        Me.lblVARIANT.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblVARIANT.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblVARIANT.Size = New System.Drawing.Size(72, 13)
        Me.lblVARIANT.StartingBit = 0
        Me.lblVARIANT.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblVARIANT.TabIndex = 2
        Me.lblVARIANT.Text = "lblVARIANT"
        '
        'lblRFU
        '
        Me.lblRFU.AutoSize = True
        Me.lblRFU.HiddenInGUI = False
        Me.lblRFU.SettingIndex = 0
        Me.lblRFU.Location = New System.Drawing.Point(3, 0)
        Me.lblRFU.Name = "lblRFU"
        Me.lblRFU.NumOfBits = 0
        Me.lblRFU.NumOfElements = 0
        Me.lblRFU.PartFamilyList = Nothing
        Me.lblRFU.PartModule = Nothing
        Me.lblRFU.Register = CType(0, Long)
        Me.lblRFU.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblRFU.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblRFU.Size = New System.Drawing.Size(42, 13)
        Me.lblRFU.StartingBit = 0
        Me.lblRFU.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblRFU.TabIndex = 0
        Me.lblRFU.Text = "lblRFU"
        '
        'lblMETAL
        '
        Me.lblMETAL.AutoSize = True
        Me.lblMETAL.HiddenInGUI = False
        Me.lblMETAL.SettingIndex = 0
        Me.lblMETAL.Location = New System.Drawing.Point(3, 60)
        Me.lblMETAL.Name = "lblMETAL"
        Me.lblMETAL.NumOfBits = 0
        Me.lblMETAL.NumOfElements = 0
        Me.lblMETAL.PartFamilyList = Nothing
        Me.lblMETAL.PartModule = Nothing
        Me.lblMETAL.Register = CType(0, Long)
        Me.lblMETAL.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblMETAL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblMETAL.Size = New System.Drawing.Size(57, 13)
        Me.lblMETAL.StartingBit = 0
        Me.lblMETAL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblMETAL.TabIndex = 1
        Me.lblMETAL.Text = "lblMETAL"
        '
        'lblALL_LAYER
        '
        Me.lblALL_LAYER.AutoSize = True
        Me.lblALL_LAYER.HiddenInGUI = False
        Me.lblALL_LAYER.SettingIndex = 0
        Me.lblALL_LAYER.Location = New System.Drawing.Point(3, 90)
        Me.lblALL_LAYER.Name = "lblALL_LAYER"
        Me.lblALL_LAYER.NumOfBits = 0
        Me.lblALL_LAYER.NumOfElements = 0
        Me.lblALL_LAYER.PartFamilyList = Nothing
        Me.lblALL_LAYER.PartModule = Nothing
        Me.lblALL_LAYER.Register = CType(0, Long)
        Me.lblALL_LAYER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblALL_LAYER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblALL_LAYER.Size = New System.Drawing.Size(83, 13)
        Me.lblALL_LAYER.StartingBit = 0
        Me.lblALL_LAYER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblALL_LAYER.TabIndex = 3
        Me.lblALL_LAYER.Text = "lblALL_LAYER"
        '
        'lblTYPE
        '
        Me.lblTYPE.AutoSize = True
        Me.lblTYPE.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTYPE.HiddenInGUI = False
        Me.lblTYPE.SettingIndex = 0
        Me.lblTYPE.Location = New System.Drawing.Point(3, 120)
        Me.lblTYPE.Name = "lblTYPE"
        Me.lblTYPE.NumOfBits = 0
        Me.lblTYPE.NumOfElements = 0
        Me.lblTYPE.PartFamilyList = Nothing
        Me.lblTYPE.PartModule = Nothing
        Me.lblTYPE.Register = CType(0, Long)
        Me.lblTYPE.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblTYPE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblTYPE.Size = New System.Drawing.Size(74, 18)
        Me.lblTYPE.StartingBit = 0
        Me.lblTYPE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblTYPE.TabIndex = 5
        Me.lblTYPE.Text = "lblTYPE"
        '
        'lblSUBTYPE
        '
        Me.lblSUBTYPE.AutoSize = True
        Me.lblSUBTYPE.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSUBTYPE.HiddenInGUI = False
        Me.lblSUBTYPE.SettingIndex = 0
        Me.lblSUBTYPE.Location = New System.Drawing.Point(3, 150)
        Me.lblSUBTYPE.Name = "lblSUBTYPE"
        Me.lblSUBTYPE.NumOfBits = 0
        Me.lblSUBTYPE.NumOfElements = 0
        Me.lblSUBTYPE.PartFamilyList = Nothing
        Me.lblSUBTYPE.PartModule = Nothing
        Me.lblSUBTYPE.Register = CType(0, Long)
        Me.lblSUBTYPE.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblSUBTYPE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblSUBTYPE.Size = New System.Drawing.Size(110, 18)
        Me.lblSUBTYPE.StartingBit = 0
        Me.lblSUBTYPE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblSUBTYPE.TabIndex = 6
        Me.lblSUBTYPE.Text = "lblSUBTYPE"
        '
        'lblFAB_ID
        '
        Me.lblFAB_ID.AutoSize = True
        Me.lblFAB_ID.HiddenInGUI = False
        Me.lblFAB_ID.SettingIndex = 0
        Me.lblFAB_ID.Location = New System.Drawing.Point(3, 210)
        Me.lblFAB_ID.Name = "lblFAB_ID"
        Me.lblFAB_ID.NumOfBits = 0
        Me.lblFAB_ID.NumOfElements = 0
        Me.lblFAB_ID.PartFamilyList = Nothing
        Me.lblFAB_ID.PartModule = Nothing
        Me.lblFAB_ID.Register = CType(0, Long)
        Me.lblFAB_ID.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblFAB_ID.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblFAB_ID.Size = New System.Drawing.Size(63, 13)
        Me.lblFAB_ID.StartingBit = 0
        Me.lblFAB_ID.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblFAB_ID.TabIndex = 8
        Me.lblFAB_ID.Text = "lblFAB_ID"
        '
        'lblWAFER_ID
        '
        Me.lblWAFER_ID.AutoSize = True
        Me.lblWAFER_ID.HiddenInGUI = False
        Me.lblWAFER_ID.SettingIndex = 0
        Me.lblWAFER_ID.Location = New System.Drawing.Point(3, 240)
        Me.lblWAFER_ID.Name = "lblWAFER_ID"
        Me.lblWAFER_ID.NumOfBits = 0
        Me.lblWAFER_ID.NumOfElements = 0
        Me.lblWAFER_ID.PartFamilyList = Nothing
        Me.lblWAFER_ID.PartModule = Nothing
        Me.lblWAFER_ID.Register = CType(0, Long)
        Me.lblWAFER_ID.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblWAFER_ID.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblWAFER_ID.Size = New System.Drawing.Size(81, 13)
        Me.lblWAFER_ID.StartingBit = 0
        Me.lblWAFER_ID.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblWAFER_ID.TabIndex = 7
        Me.lblWAFER_ID.Text = "lblWAFER_ID"
        '
        'lblX_COORD
        '
        Me.lblX_COORD.AutoSize = True
        Me.lblX_COORD.HiddenInGUI = False
        Me.lblX_COORD.SettingIndex = 0
        Me.lblX_COORD.Location = New System.Drawing.Point(3, 270)
        Me.lblX_COORD.Name = "lblX_COORD"
        Me.lblX_COORD.NumOfBits = 0
        Me.lblX_COORD.NumOfElements = 0
        Me.lblX_COORD.PartFamilyList = Nothing
        Me.lblX_COORD.PartModule = Nothing
        Me.lblX_COORD.Register = CType(0, Long)
        Me.lblX_COORD.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblX_COORD.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblX_COORD.Size = New System.Drawing.Size(79, 13)
        Me.lblX_COORD.StartingBit = 0
        Me.lblX_COORD.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblX_COORD.TabIndex = 12
        Me.lblX_COORD.Text = "lblX_COORD"
        '
        'lblY_COORD
        '
        Me.lblY_COORD.AutoSize = True
        Me.lblY_COORD.HiddenInGUI = False
        Me.lblY_COORD.SettingIndex = 0
        Me.lblY_COORD.Location = New System.Drawing.Point(3, 300)
        Me.lblY_COORD.Name = "lblY_COORD"
        Me.lblY_COORD.NumOfBits = 0
        Me.lblY_COORD.NumOfElements = 0
        Me.lblY_COORD.PartFamilyList = Nothing
        Me.lblY_COORD.PartModule = Nothing
        Me.lblY_COORD.Register = CType(0, Long)
        Me.lblY_COORD.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblY_COORD.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblY_COORD.Size = New System.Drawing.Size(78, 13)
        Me.lblY_COORD.StartingBit = 0
        Me.lblY_COORD.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblY_COORD.TabIndex = 11
        Me.lblY_COORD.Text = "lblY_COORD"
        '
        'lblLOT_ID_11_5_0
        '
        Me.lblLOT_ID_11_5_0.AutoSize = True
        Me.lblLOT_ID_11_5_0.HiddenInGUI = False
        Me.lblLOT_ID_11_5_0.SettingIndex = 0
        Me.lblLOT_ID_11_5_0.Location = New System.Drawing.Point(3, 330)
        Me.lblLOT_ID_11_5_0.Name = "lblLOT_ID_11_5_0"
        Me.lblLOT_ID_11_5_0.NumOfBits = 0
        Me.lblLOT_ID_11_5_0.NumOfElements = 0
        Me.lblLOT_ID_11_5_0.PartFamilyList = Nothing
        Me.lblLOT_ID_11_5_0.PartModule = Nothing
        Me.lblLOT_ID_11_5_0.Register = CType(0, Long)
        Me.lblLOT_ID_11_5_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_11_5_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_11_5_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_11_5_0.StartingBit = 0
        Me.lblLOT_ID_11_5_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_11_5_0.TabIndex = 10
        Me.lblLOT_ID_11_5_0.Text = "lblLOT_ID_11_5_0"
        '
        'lblLOT_ID_10_5_4
        '
        Me.lblLOT_ID_10_5_4.AutoSize = True
        Me.lblLOT_ID_10_5_4.HiddenInGUI = False
        Me.lblLOT_ID_10_5_4.SettingIndex = 0
        Me.lblLOT_ID_10_5_4.Location = New System.Drawing.Point(3, 360)
        Me.lblLOT_ID_10_5_4.Name = "lblLOT_ID_10_5_4"
        Me.lblLOT_ID_10_5_4.NumOfBits = 0
        Me.lblLOT_ID_10_5_4.NumOfElements = 0
        Me.lblLOT_ID_10_5_4.PartFamilyList = Nothing
        Me.lblLOT_ID_10_5_4.PartModule = Nothing
        Me.lblLOT_ID_10_5_4.Register = CType(0, Long)
        Me.lblLOT_ID_10_5_4.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_10_5_4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_10_5_4.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_10_5_4.StartingBit = 0
        Me.lblLOT_ID_10_5_4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_10_5_4.TabIndex = 9
        Me.lblLOT_ID_10_5_4.Text = "lblLOT_ID_10_5_4"
        '
        'lblLOT_ID_10_3_0
        '
        Me.lblLOT_ID_10_3_0.AutoSize = True
        Me.lblLOT_ID_10_3_0.HiddenInGUI = False
        Me.lblLOT_ID_10_3_0.SettingIndex = 0
        Me.lblLOT_ID_10_3_0.Location = New System.Drawing.Point(3, 390)
        Me.lblLOT_ID_10_3_0.Name = "lblLOT_ID_10_3_0"
        Me.lblLOT_ID_10_3_0.NumOfBits = 0
        Me.lblLOT_ID_10_3_0.NumOfElements = 0
        Me.lblLOT_ID_10_3_0.PartFamilyList = Nothing
        Me.lblLOT_ID_10_3_0.PartModule = Nothing
        Me.lblLOT_ID_10_3_0.Register = CType(0, Long)
        Me.lblLOT_ID_10_3_0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_10_3_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_10_3_0.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_10_3_0.StartingBit = 0
        Me.lblLOT_ID_10_3_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_10_3_0.TabIndex = 13
        Me.lblLOT_ID_10_3_0.Text = "lblLOT_ID_10_3_0"
        '
        'lblLOT_ID_09_5_2
        '
        Me.lblLOT_ID_09_5_2.AutoSize = True
        Me.lblLOT_ID_09_5_2.HiddenInGUI = False
        Me.lblLOT_ID_09_5_2.SettingIndex = 0
        Me.lblLOT_ID_09_5_2.Location = New System.Drawing.Point(3, 420)
        Me.lblLOT_ID_09_5_2.Name = "lblLOT_ID_09_5_2"
        Me.lblLOT_ID_09_5_2.NumOfBits = 0
        Me.lblLOT_ID_09_5_2.NumOfElements = 0
        Me.lblLOT_ID_09_5_2.PartFamilyList = Nothing
        Me.lblLOT_ID_09_5_2.PartModule = Nothing
        Me.lblLOT_ID_09_5_2.Register = CType(0, Long)
        Me.lblLOT_ID_09_5_2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.lblLOT_ID_09_5_2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblLOT_ID_09_5_2.Size = New System.Drawing.Size(112, 13)
        Me.lblLOT_ID_09_5_2.StartingBit = 0
        Me.lblLOT_ID_09_5_2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblLOT_ID_09_5_2.TabIndex = 14
        Me.lblLOT_ID_09_5_2.Text = "lblLOT_ID_09_5_2"
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabStatus)
        Me.tabMain.HotTrack = True
        Me.tabMain.ItemSize = New System.Drawing.Size(130, 20)
        Me.tabMain.Location = New System.Drawing.Point(15, 49)
        Me.tabMain.Margin = New System.Windows.Forms.Padding(6)
        Me.tabMain.Multiline = True
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Drawing.Point(10, 3)
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(796, 566)
        Me.tabMain.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabMain.TabIndex = 60
        '
        'SearchDescriptions1
        '
        Me.SearchDescriptions1.BackColor = System.Drawing.Color.Transparent
        Me.SearchDescriptions1.Location = New System.Drawing.Point(350, 331)
        Me.SearchDescriptions1.Name = "SearchDescriptions1"
        Me.SearchDescriptions1.Size = New System.Drawing.Size(461, 305)
        Me.SearchDescriptions1.TabIndex = 62
        '
        'frmREVID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(830, 664)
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
        Me.Name = "frmREVID"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RevId Module"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.fraConfigRegs.ResumeLayout(False)
        Me.fraConfigRegs.PerformLayout()
        CType(Me.grdRegisters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStatus.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tabMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbtnOpenFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbtnSaveFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbtnOptions1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbtnPrint As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToFileSummitUseOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbtnCompareFiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbtnQuit As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTitle As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblDongleStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblHover As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lnkWebsite As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents fraConfigRegs As System.Windows.Forms.GroupBox
    Friend WithEvents optFormatBin As System.Windows.Forms.RadioButton
    Friend WithEvents optFormatHex As System.Windows.Forms.RadioButton
    Friend WithEvents cmdDefaults As System.Windows.Forms.Button
    Friend WithEvents optFormatDec As System.Windows.Forms.RadioButton
    Friend WithEvents grdRegisters As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents lblLogo As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblRegisterType As System.Windows.Forms.Label
    Friend WithEvents lblRegisterAttrib As System.Windows.Forms.Label
    Friend WithEvents cboRegisters As System.Windows.Forms.ComboBox
    Friend WithEvents imlMain As System.Windows.Forms.ImageList
    Friend WithEvents cmdWriteRegisters As System.Windows.Forms.Button
    Friend WithEvents cmdReadRegisters As System.Windows.Forms.Button
    Friend WithEvents lblChecksum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tabStatus As System.Windows.Forms.TabPage
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents lblPartStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblRFU As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblTP_REV As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblVARIANT As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblMETAL As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblALL_LAYER As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblTYPE As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblSUBTYPE As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblFAB_ID As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblWAFER_ID As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblX_COORD As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblY_COORD As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_11_5_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_10_5_4 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_10_3_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_09_5_2 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblLOT_ID_05_1_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_08_5_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_09_1_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_07_5_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_06_5_4 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_06_3_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_05_5_2 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_04_5_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_03_5_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_02_5_4 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_02_3_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_01_5_2 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_01_1_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblLOT_ID_00_5_0 As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents lblSPARE As SMB1380GUI.BadgerControls.BadgerStatusLabel
    Friend WithEvents llblIpCat As System.Windows.Forms.LinkLabel
    Friend WithEvents SearchDescriptions1 As SMB1380GUI.SearchDescriptions
    Friend WithEvents cmdRead As System.Windows.Forms.Button
End Class
