<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGP))
        Me.grpMain = New System.Windows.Forms.GroupBox()
        Me.grdData = New System.Windows.Forms.DataGridView()
        Me.grp16BitI2C = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtByteCount16 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtLowerAddress16 = New System.Windows.Forms.NumericUpDown()
        Me.cmdEnableSecAccess = New System.Windows.Forms.Button()
        Me.cmdReadGrid16 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtUpperAddress16 = New System.Windows.Forms.NumericUpDown()
        Me.txtSlaveId16 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmdRead16 = New System.Windows.Forms.Button()
        Me.cmdWrite16 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmdFindNextSlaveAddress = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdCheckForAck = New System.Windows.Forms.Button()
        Me.cmdWrite = New System.Windows.Forms.Button()
        Me.txtLowerAddress = New System.Windows.Forms.NumericUpDown()
        Me.lblUpperAddress = New System.Windows.Forms.Label()
        Me.txtUpperAddress = New System.Windows.Forms.NumericUpDown()
        Me.cmdRead = New System.Windows.Forms.Button()
        Me.txtSlaveId = New System.Windows.Forms.NumericUpDown()
        Me.txtByteCount = New System.Windows.Forms.NumericUpDown()
        Me.lblLowerAddress = New System.Windows.Forms.Label()
        Me.cmdReadGrid = New System.Windows.Forms.Button()
        Me.cmdUpdateGridRows = New System.Windows.Forms.Button()
        Me.txtBytes = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdReadMultiple = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optSPMI_TF = New System.Windows.Forms.RadioButton()
        Me.chkLogDongleTx = New System.Windows.Forms.CheckBox()
        Me.optI2CHW = New System.Windows.Forms.RadioButton()
        Me.optI2CSW = New System.Windows.Forms.RadioButton()
        Me.optSPMI = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtClockMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.cmdInit = New System.Windows.Forms.Button()
        Me.grpArb = New System.Windows.Forms.GroupBox()
        Me.cmdSendSPMIBusPark = New System.Windows.Forms.Button()
        Me.grdArb = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblDongleStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblFirmwareVer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDLLVer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lnkWebsite = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdGridWriteSelected = New System.Windows.Forms.Button()
        Me.chkSelect16Bit = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdSaveFile = New System.Windows.Forms.Button()
        Me.cmdWriteCSV = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdLoadFile = New System.Windows.Forms.Button()
        Me.grdLoadFile = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cmdTest = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.grpVPPSEL = New System.Windows.Forms.GroupBox()
        Me.optVPPSEL0 = New System.Windows.Forms.RadioButton()
        Me.optVPPSEL1 = New System.Windows.Forms.RadioButton()
        Me.grpOTPReadMode = New System.Windows.Forms.GroupBox()
        Me.optReadMode3 = New System.Windows.Forms.RadioButton()
        Me.optReadMode0 = New System.Windows.Forms.RadioButton()
        Me.optReadMode2 = New System.Windows.Forms.RadioButton()
        Me.cmdSavePBS = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPBSOffset = New System.Windows.Forms.Label()
        Me.lblPBSChecksum = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.optAccessMode0 = New System.Windows.Forms.RadioButton()
        Me.optAccessMode1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optSize0 = New System.Windows.Forms.RadioButton()
        Me.optSize1 = New System.Windows.Forms.RadioButton()
        Me.cmdLoadPBS = New System.Windows.Forms.Button()
        Me.cmdReadPBS = New System.Windows.Forms.Button()
        Me.cmdWritePBS = New System.Windows.Forms.Button()
        Me.grdPBS = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.grpMain.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp16BitI2C.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtByteCount16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLowerAddress16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpperAddress16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlaveId16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtLowerAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpperAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlaveId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtByteCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBytes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdReadMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtClockMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpArb.SuspendLayout()
        CType(Me.grdArb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.grdLoadFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.grpVPPSEL.SuspendLayout()
        Me.grpOTPReadMode.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdPBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpMain
        '
        Me.grpMain.Controls.Add(Me.grdData)
        Me.grpMain.Controls.Add(Me.grp16BitI2C)
        Me.grpMain.Location = New System.Drawing.Point(10, 122)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(541, 281)
        Me.grpMain.TabIndex = 99
        Me.grpMain.TabStop = False
        '
        'grdData
        '
        Me.grdData.AllowUserToAddRows = False
        Me.grdData.AllowUserToDeleteRows = False
        Me.grdData.AllowUserToResizeColumns = False
        Me.grdData.AllowUserToResizeRows = False
        Me.grdData.BackgroundColor = System.Drawing.Color.White
        Me.grdData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grdData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdData.Location = New System.Drawing.Point(252, 17)
        Me.grdData.Name = "grdData"
        Me.grdData.RowHeadersVisible = False
        Me.grdData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdData.ShowCellErrors = False
        Me.grdData.ShowRowErrors = False
        Me.grdData.Size = New System.Drawing.Size(274, 206)
        Me.grdData.TabIndex = 91
        '
        'grp16BitI2C
        '
        Me.grp16BitI2C.Controls.Add(Me.TableLayoutPanel3)
        Me.grp16BitI2C.Location = New System.Drawing.Point(13, 12)
        Me.grp16BitI2C.Name = "grp16BitI2C"
        Me.grp16BitI2C.Size = New System.Drawing.Size(227, 263)
        Me.grp16BitI2C.TabIndex = 123
        Me.grp16BitI2C.TabStop = False
        Me.grp16BitI2C.Text = "I2C 16 Bit Addressing (SMB1380)"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 72.54902!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.45098!))
        Me.TableLayoutPanel3.Controls.Add(Me.cmdFindNextSlaveAddress, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtByteCount16, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cmdCheckForAck, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLowerAddress16, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cmdEnableSecAccess, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.cmdReadGrid16, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtUpperAddress16, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSlaveId16, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cmdRead16, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.cmdWrite16, 1, 5)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 8
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(216, 244)
        Me.TableLayoutPanel3.TabIndex = 100
        '
        'txtByteCount16
        '
        Me.txtByteCount16.Location = New System.Drawing.Point(159, 3)
        Me.txtByteCount16.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.txtByteCount16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtByteCount16.Name = "txtByteCount16"
        Me.txtByteCount16.Size = New System.Drawing.Size(53, 21)
        Me.txtByteCount16.TabIndex = 123
        Me.txtByteCount16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(92, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 12)
        Me.Label17.TabIndex = 125
        Me.Label17.Text = "Byte Count"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(106, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Slave Id"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLowerAddress16
        '
        Me.txtLowerAddress16.Hexadecimal = True
        Me.txtLowerAddress16.Location = New System.Drawing.Point(159, 81)
        Me.txtLowerAddress16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtLowerAddress16.Name = "txtLowerAddress16"
        Me.txtLowerAddress16.Size = New System.Drawing.Size(53, 21)
        Me.txtLowerAddress16.TabIndex = 6
        '
        'cmdEnableSecAccess
        '
        Me.cmdEnableSecAccess.Location = New System.Drawing.Point(3, 107)
        Me.cmdEnableSecAccess.Name = "cmdEnableSecAccess"
        Me.cmdEnableSecAccess.Size = New System.Drawing.Size(150, 22)
        Me.cmdEnableSecAccess.TabIndex = 103
        Me.cmdEnableSecAccess.Text = "Enable SEC_ACCESS"
        Me.cmdEnableSecAccess.UseVisualStyleBackColor = True
        '
        'cmdReadGrid16
        '
        Me.cmdReadGrid16.Location = New System.Drawing.Point(3, 139)
        Me.cmdReadGrid16.Name = "cmdReadGrid16"
        Me.cmdReadGrid16.Size = New System.Drawing.Size(86, 26)
        Me.cmdReadGrid16.TabIndex = 103
        Me.cmdReadGrid16.Text = "Read Grid"
        Me.cmdReadGrid16.UseVisualStyleBackColor = True
        Me.cmdReadGrid16.Visible = False
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(149, 12)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Address MSB (Peripheral Id)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpperAddress16
        '
        Me.txtUpperAddress16.Hexadecimal = True
        Me.txtUpperAddress16.Location = New System.Drawing.Point(159, 55)
        Me.txtUpperAddress16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtUpperAddress16.Name = "txtUpperAddress16"
        Me.txtUpperAddress16.Size = New System.Drawing.Size(53, 21)
        Me.txtUpperAddress16.TabIndex = 4
        Me.txtUpperAddress16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtSlaveId16
        '
        Me.txtSlaveId16.Hexadecimal = True
        Me.txtSlaveId16.Location = New System.Drawing.Point(159, 29)
        Me.txtSlaveId16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtSlaveId16.Name = "txtSlaveId16"
        Me.txtSlaveId16.Size = New System.Drawing.Size(53, 21)
        Me.txtSlaveId16.TabIndex = 0
        Me.txtSlaveId16.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(41, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 12)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Address LSB (Offset)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdRead16
        '
        Me.cmdRead16.Location = New System.Drawing.Point(159, 107)
        Me.cmdRead16.Name = "cmdRead16"
        Me.cmdRead16.Size = New System.Drawing.Size(54, 22)
        Me.cmdRead16.TabIndex = 92
        Me.cmdRead16.Text = "Read"
        Me.cmdRead16.UseVisualStyleBackColor = True
        '
        'cmdWrite16
        '
        Me.cmdWrite16.Location = New System.Drawing.Point(159, 139)
        Me.cmdWrite16.Name = "cmdWrite16"
        Me.cmdWrite16.Size = New System.Drawing.Size(54, 24)
        Me.cmdWrite16.TabIndex = 93
        Me.cmdWrite16.Text = "Write"
        Me.cmdWrite16.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 73.16017!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.83983!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdWrite, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLowerAddress, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpperAddress, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUpperAddress, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdRead, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSlaveId, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtByteCount, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLowerAddress, 0, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(23, 418)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(231, 246)
        Me.TableLayoutPanel1.TabIndex = 100
        Me.TableLayoutPanel1.Visible = False
        '
        'cmdFindNextSlaveAddress
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cmdFindNextSlaveAddress, 2)
        Me.cmdFindNextSlaveAddress.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFindNextSlaveAddress.Location = New System.Drawing.Point(3, 203)
        Me.cmdFindNextSlaveAddress.Name = "cmdFindNextSlaveAddress"
        Me.cmdFindNextSlaveAddress.Size = New System.Drawing.Size(209, 32)
        Me.cmdFindNextSlaveAddress.TabIndex = 105
        Me.cmdFindNextSlaveAddress.Text = "Find Next Slave Address"
        Me.cmdFindNextSlaveAddress.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(94, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Byte Count"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(110, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Slave Id"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdCheckForAck
        '
        Me.cmdCheckForAck.Location = New System.Drawing.Point(3, 171)
        Me.cmdCheckForAck.Name = "cmdCheckForAck"
        Me.cmdCheckForAck.Size = New System.Drawing.Size(118, 26)
        Me.cmdCheckForAck.TabIndex = 104
        Me.cmdCheckForAck.Text = "Check For Ack"
        Me.cmdCheckForAck.UseVisualStyleBackColor = True
        '
        'cmdWrite
        '
        Me.cmdWrite.Location = New System.Drawing.Point(171, 173)
        Me.cmdWrite.Name = "cmdWrite"
        Me.cmdWrite.Size = New System.Drawing.Size(54, 24)
        Me.cmdWrite.TabIndex = 93
        Me.cmdWrite.Text = "Write"
        Me.cmdWrite.UseVisualStyleBackColor = True
        '
        'txtLowerAddress
        '
        Me.txtLowerAddress.Hexadecimal = True
        Me.txtLowerAddress.Location = New System.Drawing.Point(171, 95)
        Me.txtLowerAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtLowerAddress.Name = "txtLowerAddress"
        Me.txtLowerAddress.Size = New System.Drawing.Size(53, 21)
        Me.txtLowerAddress.TabIndex = 6
        '
        'lblUpperAddress
        '
        Me.lblUpperAddress.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblUpperAddress.AutoSize = True
        Me.lblUpperAddress.Location = New System.Drawing.Point(44, 63)
        Me.lblUpperAddress.Name = "lblUpperAddress"
        Me.lblUpperAddress.Size = New System.Drawing.Size(121, 26)
        Me.lblUpperAddress.TabIndex = 5
        Me.lblUpperAddress.Text = "Address Upper Byte (Peripheral Id)"
        Me.lblUpperAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpperAddress
        '
        Me.txtUpperAddress.Hexadecimal = True
        Me.txtUpperAddress.Location = New System.Drawing.Point(171, 63)
        Me.txtUpperAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtUpperAddress.Name = "txtUpperAddress"
        Me.txtUpperAddress.Size = New System.Drawing.Size(53, 21)
        Me.txtUpperAddress.TabIndex = 4
        Me.txtUpperAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdRead
        '
        Me.cmdRead.Location = New System.Drawing.Point(171, 143)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.Size = New System.Drawing.Size(54, 24)
        Me.cmdRead.TabIndex = 92
        Me.cmdRead.Text = "Read"
        Me.cmdRead.UseVisualStyleBackColor = True
        '
        'txtSlaveId
        '
        Me.txtSlaveId.Hexadecimal = True
        Me.txtSlaveId.Location = New System.Drawing.Point(171, 33)
        Me.txtSlaveId.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.txtSlaveId.Name = "txtSlaveId"
        Me.txtSlaveId.Size = New System.Drawing.Size(53, 21)
        Me.txtSlaveId.TabIndex = 0
        Me.txtSlaveId.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'txtByteCount
        '
        Me.txtByteCount.Location = New System.Drawing.Point(171, 3)
        Me.txtByteCount.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.txtByteCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtByteCount.Name = "txtByteCount"
        Me.txtByteCount.Size = New System.Drawing.Size(53, 21)
        Me.txtByteCount.TabIndex = 2
        Me.txtByteCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLowerAddress
        '
        Me.lblLowerAddress.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowerAddress.AutoSize = True
        Me.lblLowerAddress.Location = New System.Drawing.Point(44, 96)
        Me.lblLowerAddress.Name = "lblLowerAddress"
        Me.lblLowerAddress.Size = New System.Drawing.Size(121, 26)
        Me.lblLowerAddress.TabIndex = 7
        Me.lblLowerAddress.Text = "Address Lower Byte (Address Offset)"
        Me.lblLowerAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdReadGrid
        '
        Me.cmdReadGrid.Location = New System.Drawing.Point(17, 601)
        Me.cmdReadGrid.Name = "cmdReadGrid"
        Me.cmdReadGrid.Size = New System.Drawing.Size(93, 32)
        Me.cmdReadGrid.TabIndex = 102
        Me.cmdReadGrid.Text = "Read Grid"
        Me.cmdReadGrid.UseVisualStyleBackColor = True
        '
        'cmdUpdateGridRows
        '
        Me.cmdUpdateGridRows.Location = New System.Drawing.Point(272, 15)
        Me.cmdUpdateGridRows.Name = "cmdUpdateGridRows"
        Me.cmdUpdateGridRows.Size = New System.Drawing.Size(80, 23)
        Me.cmdUpdateGridRows.TabIndex = 105
        Me.cmdUpdateGridRows.Text = "Update"
        Me.cmdUpdateGridRows.UseVisualStyleBackColor = True
        '
        'txtBytes
        '
        Me.txtBytes.Hexadecimal = True
        Me.txtBytes.Location = New System.Drawing.Point(202, 16)
        Me.txtBytes.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.txtBytes.Name = "txtBytes"
        Me.txtBytes.Size = New System.Drawing.Size(56, 21)
        Me.txtBytes.TabIndex = 104
        Me.txtBytes.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 13)
        Me.Label9.TabIndex = 103
        Me.Label9.Text = "Number of bytes in grid (hex)"
        '
        'grdReadMultiple
        '
        Me.grdReadMultiple.AllowUserToAddRows = False
        Me.grdReadMultiple.AllowUserToDeleteRows = False
        Me.grdReadMultiple.AllowUserToOrderColumns = True
        Me.grdReadMultiple.AllowUserToResizeColumns = False
        Me.grdReadMultiple.AllowUserToResizeRows = False
        Me.grdReadMultiple.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdReadMultiple.Location = New System.Drawing.Point(17, 48)
        Me.grdReadMultiple.Name = "grdReadMultiple"
        Me.grdReadMultiple.RowHeadersVisible = False
        Me.grdReadMultiple.Size = New System.Drawing.Size(335, 541)
        Me.grdReadMultiple.TabIndex = 101
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optSPMI_TF)
        Me.GroupBox2.Controls.Add(Me.chkLogDongleTx)
        Me.GroupBox2.Controls.Add(Me.optI2CHW)
        Me.GroupBox2.Controls.Add(Me.optI2CSW)
        Me.GroupBox2.Controls.Add(Me.optSPMI)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtClockMultiplier)
        Me.GroupBox2.Controls.Add(Me.cmdInit)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(544, 108)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        '
        'optSPMI_TF
        '
        Me.optSPMI_TF.AutoSize = True
        Me.optSPMI_TF.Enabled = False
        Me.optSPMI_TF.Location = New System.Drawing.Point(185, 32)
        Me.optSPMI_TF.Name = "optSPMI_TF"
        Me.optSPMI_TF.Size = New System.Drawing.Size(71, 17)
        Me.optSPMI_TF.TabIndex = 104
        Me.optSPMI_TF.Text = "SPMI TF"
        Me.optSPMI_TF.UseVisualStyleBackColor = True
        '
        'chkLogDongleTx
        '
        Me.chkLogDongleTx.AutoSize = True
        Me.chkLogDongleTx.Checked = True
        Me.chkLogDongleTx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogDongleTx.Enabled = False
        Me.chkLogDongleTx.Location = New System.Drawing.Point(366, 33)
        Me.chkLogDongleTx.Name = "chkLogDongleTx"
        Me.chkLogDongleTx.Size = New System.Drawing.Size(166, 17)
        Me.chkLogDongleTx.TabIndex = 102
        Me.chkLogDongleTx.Text = "Log Dongle Transactions"
        Me.chkLogDongleTx.UseVisualStyleBackColor = True
        '
        'optI2CHW
        '
        Me.optI2CHW.AutoSize = True
        Me.optI2CHW.Enabled = False
        Me.optI2CHW.Location = New System.Drawing.Point(282, 78)
        Me.optI2CHW.Name = "optI2CHW"
        Me.optI2CHW.Size = New System.Drawing.Size(69, 17)
        Me.optI2CHW.TabIndex = 101
        Me.optI2CHW.Text = "I2C HW"
        Me.optI2CHW.UseVisualStyleBackColor = True
        '
        'optI2CSW
        '
        Me.optI2CSW.AutoSize = True
        Me.optI2CSW.Checked = True
        Me.optI2CSW.Location = New System.Drawing.Point(282, 55)
        Me.optI2CSW.Name = "optI2CSW"
        Me.optI2CSW.Size = New System.Drawing.Size(69, 17)
        Me.optI2CSW.TabIndex = 100
        Me.optI2CSW.TabStop = True
        Me.optI2CSW.Text = "I2C SW"
        Me.optI2CSW.UseVisualStyleBackColor = True
        '
        'optSPMI
        '
        Me.optSPMI.AutoSize = True
        Me.optSPMI.Enabled = False
        Me.optSPMI.Location = New System.Drawing.Point(282, 32)
        Me.optSPMI.Name = "optSPMI"
        Me.optSPMI.Size = New System.Drawing.Size(54, 17)
        Me.optSPMI.TabIndex = 99
        Me.optSPMI.Text = "SPMI"
        Me.optSPMI.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 13)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "Clock Speed Multiplier"
        '
        'txtClockMultiplier
        '
        Me.txtClockMultiplier.Location = New System.Drawing.Point(185, 73)
        Me.txtClockMultiplier.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtClockMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtClockMultiplier.Name = "txtClockMultiplier"
        Me.txtClockMultiplier.Size = New System.Drawing.Size(80, 21)
        Me.txtClockMultiplier.TabIndex = 96
        Me.txtClockMultiplier.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'cmdInit
        '
        Me.cmdInit.Location = New System.Drawing.Point(366, 70)
        Me.cmdInit.Name = "cmdInit"
        Me.cmdInit.Size = New System.Drawing.Size(94, 28)
        Me.cmdInit.TabIndex = 94
        Me.cmdInit.Text = "Init"
        Me.cmdInit.UseVisualStyleBackColor = True
        '
        'grpArb
        '
        Me.grpArb.Controls.Add(Me.cmdSendSPMIBusPark)
        Me.grpArb.Controls.Add(Me.grdArb)
        Me.grpArb.Location = New System.Drawing.Point(42, 25)
        Me.grpArb.Name = "grpArb"
        Me.grpArb.Size = New System.Drawing.Size(465, 299)
        Me.grpArb.TabIndex = 107
        Me.grpArb.TabStop = False
        Me.grpArb.Text = "SPMI Arb Info"
        '
        'cmdSendSPMIBusPark
        '
        Me.cmdSendSPMIBusPark.Location = New System.Drawing.Point(26, 61)
        Me.cmdSendSPMIBusPark.Name = "cmdSendSPMIBusPark"
        Me.cmdSendSPMIBusPark.Size = New System.Drawing.Size(142, 28)
        Me.cmdSendSPMIBusPark.TabIndex = 103
        Me.cmdSendSPMIBusPark.Text = "Send SPMI Bus Park"
        Me.cmdSendSPMIBusPark.UseVisualStyleBackColor = True
        '
        'grdArb
        '
        Me.grdArb.AllowUserToAddRows = False
        Me.grdArb.AllowUserToDeleteRows = False
        Me.grdArb.AllowUserToResizeColumns = False
        Me.grdArb.AllowUserToResizeRows = False
        Me.grdArb.BackgroundColor = System.Drawing.Color.White
        Me.grdArb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grdArb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdArb.Location = New System.Drawing.Point(219, 19)
        Me.grdArb.Name = "grdArb"
        Me.grdArb.RowHeadersVisible = False
        Me.grdArb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdArb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdArb.ShowCellErrors = False
        Me.grdArb.ShowRowErrors = False
        Me.grdArb.Size = New System.Drawing.Size(229, 255)
        Me.grdArb.TabIndex = 92
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblDongleStatus, Me.lblFirmwareVer, Me.lblDLLVer, Me.lnkWebsite})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 682)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(937, 22)
        Me.StatusStrip1.TabIndex = 108
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'lblDongleStatus
        '
        Me.lblDongleStatus.AutoSize = False
        Me.lblDongleStatus.AutoToolTip = True
        Me.lblDongleStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblDongleStatus.ForeColor = System.Drawing.Color.Red
        Me.lblDongleStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDongleStatus.Name = "lblDongleStatus"
        Me.lblDongleStatus.Size = New System.Drawing.Size(200, 17)
        Me.lblDongleStatus.Text = "Dongle Status: Offline"
        Me.lblDongleStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFirmwareVer
        '
        Me.lblFirmwareVer.Name = "lblFirmwareVer"
        Me.lblFirmwareVer.Padding = New System.Windows.Forms.Padding(50, 0, 0, 0)
        Me.lblFirmwareVer.Size = New System.Drawing.Size(139, 17)
        Me.lblFirmwareVer.Text = "Firmware Ver:"
        '
        'lblDLLVer
        '
        Me.lblDLLVer.Name = "lblDLLVer"
        Me.lblDLLVer.Padding = New System.Windows.Forms.Padding(50, 0, 0, 0)
        Me.lblDLLVer.Size = New System.Drawing.Size(107, 17)
        Me.lblDLLVer.Text = "DLL Ver:"
        '
        'lnkWebsite
        '
        Me.lnkWebsite.IsLink = True
        Me.lnkWebsite.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnkWebsite.Name = "lnkWebsite"
        Me.lnkWebsite.Size = New System.Drawing.Size(471, 17)
        Me.lnkWebsite.Spring = True
        Me.lnkWebsite.Text = "www.talvavan.com"
        Me.lnkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(937, 704)
        Me.TabControl1.TabIndex = 110
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.grpMain)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(929, 678)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Basic Control"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdGridWriteSelected)
        Me.GroupBox6.Controls.Add(Me.chkSelect16Bit)
        Me.GroupBox6.Controls.Add(Me.cmdUpdateGridRows)
        Me.GroupBox6.Controls.Add(Me.txtBytes)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.grdReadMultiple)
        Me.GroupBox6.Controls.Add(Me.cmdReadGrid)
        Me.GroupBox6.Location = New System.Drawing.Point(562, 10)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(364, 660)
        Me.GroupBox6.TabIndex = 124
        Me.GroupBox6.TabStop = False
        '
        'cmdGridWriteSelected
        '
        Me.cmdGridWriteSelected.Location = New System.Drawing.Point(243, 601)
        Me.cmdGridWriteSelected.Name = "cmdGridWriteSelected"
        Me.cmdGridWriteSelected.Size = New System.Drawing.Size(109, 30)
        Me.cmdGridWriteSelected.TabIndex = 125
        Me.cmdGridWriteSelected.Text = "Write Selected"
        Me.cmdGridWriteSelected.UseVisualStyleBackColor = True
        '
        'chkSelect16Bit
        '
        Me.chkSelect16Bit.AutoSize = True
        Me.chkSelect16Bit.Checked = True
        Me.chkSelect16Bit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSelect16Bit.Enabled = False
        Me.chkSelect16Bit.Location = New System.Drawing.Point(17, 637)
        Me.chkSelect16Bit.Name = "chkSelect16Bit"
        Me.chkSelect16Bit.Size = New System.Drawing.Size(152, 17)
        Me.chkSelect16Bit.TabIndex = 106
        Me.chkSelect16Bit.Text = "16-Bit I2C Addressing"
        Me.chkSelect16Bit.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmdSaveFile)
        Me.TabPage2.Controls.Add(Me.cmdWriteCSV)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.cmdLoadFile)
        Me.TabPage2.Controls.Add(Me.grdLoadFile)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(929, 678)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Write File"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdSaveFile
        '
        Me.cmdSaveFile.Location = New System.Drawing.Point(18, 66)
        Me.cmdSaveFile.Name = "cmdSaveFile"
        Me.cmdSaveFile.Size = New System.Drawing.Size(125, 41)
        Me.cmdSaveFile.TabIndex = 113
        Me.cmdSaveFile.Text = "Save CSV File"
        Me.cmdSaveFile.UseVisualStyleBackColor = True
        '
        'cmdWriteCSV
        '
        Me.cmdWriteCSV.Location = New System.Drawing.Point(18, 244)
        Me.cmdWriteCSV.Name = "cmdWriteCSV"
        Me.cmdWriteCSV.Size = New System.Drawing.Size(125, 41)
        Me.cmdWriteCSV.TabIndex = 112
        Me.cmdWriteCSV.Text = "Write To Part"
        Me.cmdWriteCSV.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(583, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(303, 369)
        Me.GroupBox5.TabIndex = 111
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "CSV File Format"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(289, 104)
        Me.Label15.TabIndex = 111
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(225, 117)
        Me.Label14.TabIndex = 110
        Me.Label14.Text = "Two columns only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Column 1 with 5 digit address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Column 2 with 2 digit data." & _
            "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First line with header -- Address, Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All values in hex" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(583, 407)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(303, 199)
        Me.GroupBox4.TabIndex = 110
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Address Format"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(170, 65)
        Me.Label13.TabIndex = 110
        Me.Label13.Text = "5-digit address.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 MS digit = Slave Id" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 digits for P" & _
            "ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 LS digits for register offset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(120, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 25)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Offset"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(130, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 25)
        Me.Label10.TabIndex = 109
        Me.Label10.Text = "00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(75, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 25)
        Me.Label11.TabIndex = 108
        Me.Label11.Text = "00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 25)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "PID"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 25)
        Me.Label12.TabIndex = 107
        Me.Label12.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 25)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "SID"
        '
        'cmdLoadFile
        '
        Me.cmdLoadFile.Location = New System.Drawing.Point(18, 19)
        Me.cmdLoadFile.Name = "cmdLoadFile"
        Me.cmdLoadFile.Size = New System.Drawing.Size(125, 41)
        Me.cmdLoadFile.TabIndex = 103
        Me.cmdLoadFile.Text = "Load CSV File"
        Me.cmdLoadFile.UseVisualStyleBackColor = True
        '
        'grdLoadFile
        '
        Me.grdLoadFile.AllowUserToDeleteRows = False
        Me.grdLoadFile.AllowUserToOrderColumns = True
        Me.grdLoadFile.AllowUserToResizeRows = False
        Me.grdLoadFile.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdLoadFile.Location = New System.Drawing.Point(159, 19)
        Me.grdLoadFile.Name = "grdLoadFile"
        Me.grdLoadFile.RowHeadersVisible = False
        Me.grdLoadFile.Size = New System.Drawing.Size(401, 587)
        Me.grdLoadFile.TabIndex = 102
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmdTest)
        Me.TabPage3.Controls.Add(Me.grpArb)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(929, 678)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "SPMI Arb Info"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmdTest
        '
        Me.cmdTest.Location = New System.Drawing.Point(822, 387)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.Size = New System.Drawing.Size(80, 41)
        Me.cmdTest.TabIndex = 108
        Me.cmdTest.Text = "Test"
        Me.cmdTest.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.grpVPPSEL)
        Me.TabPage4.Controls.Add(Me.grpOTPReadMode)
        Me.TabPage4.Controls.Add(Me.cmdSavePBS)
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.cmdLoadPBS)
        Me.TabPage4.Controls.Add(Me.cmdReadPBS)
        Me.TabPage4.Controls.Add(Me.cmdWritePBS)
        Me.TabPage4.Controls.Add(Me.grdPBS)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(929, 678)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "PBS"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'grpVPPSEL
        '
        Me.grpVPPSEL.Controls.Add(Me.optVPPSEL0)
        Me.grpVPPSEL.Controls.Add(Me.optVPPSEL1)
        Me.grpVPPSEL.Location = New System.Drawing.Point(33, 138)
        Me.grpVPPSEL.Name = "grpVPPSEL"
        Me.grpVPPSEL.Size = New System.Drawing.Size(372, 58)
        Me.grpVPPSEL.TabIndex = 117
        Me.grpVPPSEL.TabStop = False
        Me.grpVPPSEL.Text = "VPP_SEL"
        '
        'optVPPSEL0
        '
        Me.optVPPSEL0.AutoSize = True
        Me.optVPPSEL0.Checked = True
        Me.optVPPSEL0.Location = New System.Drawing.Point(21, 25)
        Me.optVPPSEL0.Name = "optVPPSEL0"
        Me.optVPPSEL0.Size = New System.Drawing.Size(60, 17)
        Me.optVPPSEL0.TabIndex = 110
        Me.optVPPSEL0.TabStop = True
        Me.optVPPSEL0.Text = "DVDD"
        Me.optVPPSEL0.UseVisualStyleBackColor = True
        '
        'optVPPSEL1
        '
        Me.optVPPSEL1.AutoSize = True
        Me.optVPPSEL1.Location = New System.Drawing.Point(143, 25)
        Me.optVPPSEL1.Name = "optVPPSEL1"
        Me.optVPPSEL1.Size = New System.Drawing.Size(76, 17)
        Me.optVPPSEL1.TabIndex = 109
        Me.optVPPSEL1.Text = "VPP_EXT"
        Me.optVPPSEL1.UseVisualStyleBackColor = True
        '
        'grpOTPReadMode
        '
        Me.grpOTPReadMode.Controls.Add(Me.optReadMode3)
        Me.grpOTPReadMode.Controls.Add(Me.optReadMode0)
        Me.grpOTPReadMode.Controls.Add(Me.optReadMode2)
        Me.grpOTPReadMode.Location = New System.Drawing.Point(33, 215)
        Me.grpOTPReadMode.Name = "grpOTPReadMode"
        Me.grpOTPReadMode.Size = New System.Drawing.Size(372, 58)
        Me.grpOTPReadMode.TabIndex = 116
        Me.grpOTPReadMode.TabStop = False
        Me.grpOTPReadMode.Text = "OTP Read Mode"
        '
        'optReadMode3
        '
        Me.optReadMode3.AutoSize = True
        Me.optReadMode3.Location = New System.Drawing.Point(269, 25)
        Me.optReadMode3.Name = "optReadMode3"
        Me.optReadMode3.Size = New System.Drawing.Size(74, 17)
        Me.optReadMode3.TabIndex = 111
        Me.optReadMode3.Text = "Margin 2"
        Me.optReadMode3.UseVisualStyleBackColor = True
        '
        'optReadMode0
        '
        Me.optReadMode0.AutoSize = True
        Me.optReadMode0.Checked = True
        Me.optReadMode0.Location = New System.Drawing.Point(21, 25)
        Me.optReadMode0.Name = "optReadMode0"
        Me.optReadMode0.Size = New System.Drawing.Size(66, 17)
        Me.optReadMode0.TabIndex = 110
        Me.optReadMode0.TabStop = True
        Me.optReadMode0.Text = "Normal"
        Me.optReadMode0.UseVisualStyleBackColor = True
        '
        'optReadMode2
        '
        Me.optReadMode2.AutoSize = True
        Me.optReadMode2.Location = New System.Drawing.Point(143, 25)
        Me.optReadMode2.Name = "optReadMode2"
        Me.optReadMode2.Size = New System.Drawing.Size(74, 17)
        Me.optReadMode2.TabIndex = 109
        Me.optReadMode2.Text = "Margin 1"
        Me.optReadMode2.UseVisualStyleBackColor = True
        '
        'cmdSavePBS
        '
        Me.cmdSavePBS.Location = New System.Drawing.Point(415, 293)
        Me.cmdSavePBS.Name = "cmdSavePBS"
        Me.cmdSavePBS.Size = New System.Drawing.Size(93, 32)
        Me.cmdSavePBS.TabIndex = 115
        Me.cmdSavePBS.Text = "Save"
        Me.cmdSavePBS.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.76351!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.23649!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblPBSOffset, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPBSChecksum, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 644)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.05882!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.94118!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(616, 34)
        Me.TableLayoutPanel2.TabIndex = 114
        '
        'lblPBSOffset
        '
        Me.lblPBSOffset.AutoSize = True
        Me.lblPBSOffset.Location = New System.Drawing.Point(3, 15)
        Me.lblPBSOffset.Name = "lblPBSOffset"
        Me.lblPBSOffset.Size = New System.Drawing.Size(75, 13)
        Me.lblPBSOffset.TabIndex = 113
        Me.lblPBSOffset.Text = "Word Offset"
        '
        'lblPBSChecksum
        '
        Me.lblPBSChecksum.AutoSize = True
        Me.lblPBSChecksum.Location = New System.Drawing.Point(278, 15)
        Me.lblPBSChecksum.Name = "lblPBSChecksum"
        Me.lblPBSChecksum.Size = New System.Drawing.Size(67, 13)
        Me.lblPBSChecksum.TabIndex = 114
        Me.lblPBSChecksum.Text = "Checksum"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.optAccessMode0)
        Me.GroupBox3.Controls.Add(Me.optAccessMode1)
        Me.GroupBox3.Location = New System.Drawing.Point(238, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 58)
        Me.GroupBox3.TabIndex = 112
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Access Mode"
        '
        'optAccessMode0
        '
        Me.optAccessMode0.AutoSize = True
        Me.optAccessMode0.Checked = True
        Me.optAccessMode0.Location = New System.Drawing.Point(21, 25)
        Me.optAccessMode0.Name = "optAccessMode0"
        Me.optAccessMode0.Size = New System.Drawing.Size(94, 17)
        Me.optAccessMode0.TabIndex = 110
        Me.optAccessMode0.TabStop = True
        Me.optAccessMode0.Text = "Single Mode"
        Me.optAccessMode0.UseVisualStyleBackColor = True
        '
        'optAccessMode1
        '
        Me.optAccessMode1.AutoSize = True
        Me.optAccessMode1.Location = New System.Drawing.Point(143, 25)
        Me.optAccessMode1.Name = "optAccessMode1"
        Me.optAccessMode1.Size = New System.Drawing.Size(89, 17)
        Me.optAccessMode1.TabIndex = 109
        Me.optAccessMode1.Text = "Burst Mode"
        Me.optAccessMode1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optSize0)
        Me.GroupBox1.Controls.Add(Me.optSize1)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 58)
        Me.GroupBox1.TabIndex = 111
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PBS Size"
        '
        'optSize0
        '
        Me.optSize0.AutoSize = True
        Me.optSize0.Checked = True
        Me.optSize0.Location = New System.Drawing.Point(21, 25)
        Me.optSize0.Name = "optSize0"
        Me.optSize0.Size = New System.Drawing.Size(46, 17)
        Me.optSize0.TabIndex = 110
        Me.optSize0.TabStop = True
        Me.optSize0.Text = "128"
        Me.optSize0.UseVisualStyleBackColor = True
        '
        'optSize1
        '
        Me.optSize1.AutoSize = True
        Me.optSize1.Location = New System.Drawing.Point(102, 25)
        Me.optSize1.Name = "optSize1"
        Me.optSize1.Size = New System.Drawing.Size(46, 17)
        Me.optSize1.TabIndex = 109
        Me.optSize1.Text = "256"
        Me.optSize1.UseVisualStyleBackColor = True
        '
        'cmdLoadPBS
        '
        Me.cmdLoadPBS.Location = New System.Drawing.Point(31, 293)
        Me.cmdLoadPBS.Name = "cmdLoadPBS"
        Me.cmdLoadPBS.Size = New System.Drawing.Size(144, 32)
        Me.cmdLoadPBS.TabIndex = 106
        Me.cmdLoadPBS.Text = "Load PBS From CSV"
        Me.cmdLoadPBS.UseVisualStyleBackColor = True
        '
        'cmdReadPBS
        '
        Me.cmdReadPBS.Location = New System.Drawing.Point(190, 293)
        Me.cmdReadPBS.Name = "cmdReadPBS"
        Me.cmdReadPBS.Size = New System.Drawing.Size(93, 32)
        Me.cmdReadPBS.TabIndex = 105
        Me.cmdReadPBS.Text = "Read PBS"
        Me.cmdReadPBS.UseVisualStyleBackColor = True
        '
        'cmdWritePBS
        '
        Me.cmdWritePBS.Location = New System.Drawing.Point(302, 293)
        Me.cmdWritePBS.Name = "cmdWritePBS"
        Me.cmdWritePBS.Size = New System.Drawing.Size(93, 32)
        Me.cmdWritePBS.TabIndex = 104
        Me.cmdWritePBS.Text = "Write PBS"
        Me.cmdWritePBS.UseVisualStyleBackColor = True
        '
        'grdPBS
        '
        Me.grdPBS.AllowUserToAddRows = False
        Me.grdPBS.AllowUserToDeleteRows = False
        Me.grdPBS.AllowUserToOrderColumns = True
        Me.grdPBS.AllowUserToResizeColumns = False
        Me.grdPBS.AllowUserToResizeRows = False
        Me.grdPBS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdPBS.Dock = System.Windows.Forms.DockStyle.Right
        Me.grdPBS.Location = New System.Drawing.Point(616, 0)
        Me.grdPBS.Name = "grdPBS"
        Me.grdPBS.RowHeadersVisible = False
        Me.grdPBS.Size = New System.Drawing.Size(313, 678)
        Me.grdPBS.TabIndex = 103
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmGP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(937, 704)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "frmGP"
        Me.Text = "SPMI/I2C Gen1 GP GUI"
        Me.grpMain.ResumeLayout(false)
        CType(Me.grdData,System.ComponentModel.ISupportInitialize).EndInit
        Me.grp16BitI2C.ResumeLayout(false)
        Me.TableLayoutPanel3.ResumeLayout(false)
        Me.TableLayoutPanel3.PerformLayout
        CType(Me.txtByteCount16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLowerAddress16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtUpperAddress16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSlaveId16,System.ComponentModel.ISupportInitialize).EndInit
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        CType(Me.txtLowerAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtUpperAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSlaveId,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtByteCount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtBytes,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.grdReadMultiple,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.txtClockMultiplier,System.ComponentModel.ISupportInitialize).EndInit
        Me.grpArb.ResumeLayout(false)
        CType(Me.grdArb,System.ComponentModel.ISupportInitialize).EndInit
        Me.StatusStrip1.ResumeLayout(false)
        Me.StatusStrip1.PerformLayout
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.TabPage2.ResumeLayout(false)
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        CType(Me.grdLoadFile,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage4.ResumeLayout(false)
        Me.grpVPPSEL.ResumeLayout(false)
        Me.grpVPPSEL.PerformLayout
        Me.grpOTPReadMode.ResumeLayout(false)
        Me.grpOTPReadMode.PerformLayout
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.TableLayoutPanel2.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        CType(Me.grdPBS,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWrite As System.Windows.Forms.Button
    Friend WithEvents cmdRead As System.Windows.Forms.Button
    Friend WithEvents grdData As System.Windows.Forms.DataGridView
    Friend WithEvents lblLowerAddress As System.Windows.Forms.Label
    Friend WithEvents txtLowerAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblUpperAddress As System.Windows.Forms.Label
    Friend WithEvents txtUpperAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtByteCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSlaveId As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdReadGrid As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateGridRows As System.Windows.Forms.Button
    Friend WithEvents txtBytes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grdReadMultiple As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optI2CHW As System.Windows.Forms.RadioButton
    Friend WithEvents optI2CSW As System.Windows.Forms.RadioButton
    Friend WithEvents optSPMI As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtClockMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdInit As System.Windows.Forms.Button
    Friend WithEvents grpArb As System.Windows.Forms.GroupBox
    Friend WithEvents grdArb As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSendSPMIBusPark As System.Windows.Forms.Button
    Friend WithEvents cmdEnableSecAccess As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblDongleStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lnkWebsite As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblFirmwareVer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDLLVer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents grdLoadFile As System.Windows.Forms.DataGridView
    Friend WithEvents cmdLoadFile As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdWriteCSV As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmdCheckForAck As System.Windows.Forms.Button
    Friend WithEvents cmdFindNextSlaveAddress As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optSize0 As System.Windows.Forms.RadioButton
    Friend WithEvents optSize1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdLoadPBS As System.Windows.Forms.Button
    Friend WithEvents cmdReadPBS As System.Windows.Forms.Button
    Friend WithEvents cmdWritePBS As System.Windows.Forms.Button
    Friend WithEvents grdPBS As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSaveFile As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents optAccessMode0 As System.Windows.Forms.RadioButton
    Friend WithEvents optAccessMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblPBSOffset As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPBSChecksum As System.Windows.Forms.Label
    Friend WithEvents cmdSavePBS As System.Windows.Forms.Button
    Friend WithEvents grpOTPReadMode As System.Windows.Forms.GroupBox
    Friend WithEvents optReadMode3 As System.Windows.Forms.RadioButton
    Friend WithEvents optReadMode0 As System.Windows.Forms.RadioButton
    Friend WithEvents optReadMode2 As System.Windows.Forms.RadioButton
    Friend WithEvents grpVPPSEL As System.Windows.Forms.GroupBox
    Friend WithEvents optVPPSEL0 As System.Windows.Forms.RadioButton
    Friend WithEvents optVPPSEL1 As System.Windows.Forms.RadioButton
    Friend WithEvents chkLogDongleTx As System.Windows.Forms.CheckBox
    Friend WithEvents cmdTest As System.Windows.Forms.Button
    Friend WithEvents optSPMI_TF As System.Windows.Forms.RadioButton
    Friend WithEvents grp16BitI2C As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtByteCount16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLowerAddress16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtUpperAddress16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSlaveId16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmdRead16 As System.Windows.Forms.Button
    Friend WithEvents cmdWrite16 As System.Windows.Forms.Button
    Friend WithEvents cmdReadGrid16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSelect16Bit As System.Windows.Forms.CheckBox
    Friend WithEvents cmdGridWriteSelected As System.Windows.Forms.Button


End Class
