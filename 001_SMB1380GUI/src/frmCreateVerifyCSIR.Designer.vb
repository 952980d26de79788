<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateVerifyCSIR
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateVerifyCSIR))
        Me.grpTrimLocation = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optPart1381 = New System.Windows.Forms.RadioButton()
        Me.optPart1380 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCSIRValueInFGOTP = New System.Windows.Forms.Label()
        Me.txtCSIRNum = New System.Windows.Forms.NumericUpDown()
        Me.lblR9F1 = New System.Windows.Forms.Label()
        Me.lblR9F2 = New System.Windows.Forms.Label()
        Me.lblCSIRFileName = New System.Windows.Forms.Label()
        Me.cmdSelectHexFileADC = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtHexFileADC = New System.Windows.Forms.TextBox()
        Me.lblChecksum = New System.Windows.Forms.Label()
        Me.cmdSelectHexFileCharger = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.cmdLoadSettings = New System.Windows.Forms.Button()
        Me.cmdCreateCSIR = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtHexFileCharger = New System.Windows.Forms.TextBox()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdReadOTP = New System.Windows.Forms.Button()
        Me.cmdVerifyCSIR = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblChecksumFile = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdLoadExistingCSIR = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboCSIRs = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCompare2 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboCompare1 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grpTrimLocation.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtCSIRNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTrimLocation
        '
        Me.grpTrimLocation.Controls.Add(Me.GroupBox4)
        Me.grpTrimLocation.Controls.Add(Me.Label11)
        Me.grpTrimLocation.Controls.Add(Me.GroupBox1)
        Me.grpTrimLocation.Controls.Add(Me.cmdSelectHexFileADC)
        Me.grpTrimLocation.Controls.Add(Me.Label4)
        Me.grpTrimLocation.Controls.Add(Me.txtHexFileADC)
        Me.grpTrimLocation.Controls.Add(Me.lblChecksum)
        Me.grpTrimLocation.Controls.Add(Me.cmdSelectHexFileCharger)
        Me.grpTrimLocation.Controls.Add(Me.Label1)
        Me.grpTrimLocation.Controls.Add(Me.txtCustomerName)
        Me.grpTrimLocation.Controls.Add(Me.cmdLoadSettings)
        Me.grpTrimLocation.Controls.Add(Me.cmdCreateCSIR)
        Me.grpTrimLocation.Controls.Add(Me.Label48)
        Me.grpTrimLocation.Controls.Add(Me.txtHexFileCharger)
        Me.grpTrimLocation.Location = New System.Drawing.Point(14, 6)
        Me.grpTrimLocation.Name = "grpTrimLocation"
        Me.grpTrimLocation.Size = New System.Drawing.Size(516, 484)
        Me.grpTrimLocation.TabIndex = 129
        Me.grpTrimLocation.TabStop = False
        Me.grpTrimLocation.Text = "Create CSIR"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.optPart1381)
        Me.GroupBox4.Controls.Add(Me.optPart1380)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 331)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(497, 48)
        Me.GroupBox4.TabIndex = 155
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "STEP 3: Select Part"
        '
        'optPart1381
        '
        Me.optPart1381.AutoSize = True
        Me.optPart1381.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPart1381.Location = New System.Drawing.Point(287, 19)
        Me.optPart1381.Name = "optPart1381"
        Me.optPart1381.Size = New System.Drawing.Size(80, 19)
        Me.optPart1381.TabIndex = 131
        Me.optPart1381.Text = "SMB1381"
        Me.optPart1381.UseVisualStyleBackColor = True
        '
        'optPart1380
        '
        Me.optPart1380.AutoSize = True
        Me.optPart1380.Checked = True
        Me.optPart1380.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPart1380.Location = New System.Drawing.Point(71, 19)
        Me.optPart1380.Name = "optPart1380"
        Me.optPart1380.Size = New System.Drawing.Size(80, 19)
        Me.optPart1380.TabIndex = 130
        Me.optPart1380.TabStop = True
        Me.optPart1380.Text = "SMB1380"
        Me.optPart1380.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(141, 13)
        Me.Label11.TabIndex = 154
        Me.Label11.Text = "STEP 1: Select Source Files"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCSIRValueInFGOTP)
        Me.GroupBox1.Controls.Add(Me.txtCSIRNum)
        Me.GroupBox1.Controls.Add(Me.lblR9F1)
        Me.GroupBox1.Controls.Add(Me.lblR9F2)
        Me.GroupBox1.Controls.Add(Me.lblCSIRFileName)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(497, 139)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "STEP 2: Enter CSIR Number"
        '
        'lblCSIRValueInFGOTP
        '
        Me.lblCSIRValueInFGOTP.AutoSize = True
        Me.lblCSIRValueInFGOTP.Location = New System.Drawing.Point(284, 81)
        Me.lblCSIRValueInFGOTP.Name = "lblCSIRValueInFGOTP"
        Me.lblCSIRValueInFGOTP.Size = New System.Drawing.Size(165, 13)
        Me.lblCSIRValueInFGOTP.TabIndex = 159
        Me.lblCSIRValueInFGOTP.Text = "CSIR value to burn in MISC OTP:"
        '
        'txtCSIRNum
        '
        Me.txtCSIRNum.Location = New System.Drawing.Point(43, 42)
        Me.txtCSIRNum.Maximum = New Decimal(New Integer() {39321, 0, 0, 0})
        Me.txtCSIRNum.Name = "txtCSIRNum"
        Me.txtCSIRNum.Size = New System.Drawing.Size(86, 20)
        Me.txtCSIRNum.TabIndex = 158
        '
        'lblR9F1
        '
        Me.lblR9F1.AutoSize = True
        Me.lblR9F1.Location = New System.Drawing.Point(284, 49)
        Me.lblR9F1.Name = "lblR9F1"
        Me.lblR9F1.Size = New System.Drawing.Size(142, 13)
        Me.lblR9F1.TabIndex = 153
        Me.lblR9F1.Text = "Register MISC_CSIR_7_0 = "
        '
        'lblR9F2
        '
        Me.lblR9F2.AutoSize = True
        Me.lblR9F2.Location = New System.Drawing.Point(284, 28)
        Me.lblR9F2.Name = "lblR9F2"
        Me.lblR9F2.Size = New System.Drawing.Size(148, 13)
        Me.lblR9F2.TabIndex = 152
        Me.lblR9F2.Text = "Register MISC_CSIR_15_8 = "
        '
        'lblCSIRFileName
        '
        Me.lblCSIRFileName.AutoSize = True
        Me.lblCSIRFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSIRFileName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCSIRFileName.Location = New System.Drawing.Point(26, 81)
        Me.lblCSIRFileName.Name = "lblCSIRFileName"
        Me.lblCSIRFileName.Size = New System.Drawing.Size(175, 16)
        Me.lblCSIRFileName.TabIndex = 151
        Me.lblCSIRFileName.Text = "File name: CSIR_SMB1380_"
        Me.lblCSIRFileName.Visible = False
        '
        'cmdSelectHexFileADC
        '
        Me.cmdSelectHexFileADC.Location = New System.Drawing.Point(481, 101)
        Me.cmdSelectHexFileADC.Name = "cmdSelectHexFileADC"
        Me.cmdSelectHexFileADC.Size = New System.Drawing.Size(26, 23)
        Me.cmdSelectHexFileADC.TabIndex = 151
        Me.cmdSelectHexFileADC.Text = "..."
        Me.cmdSelectHexFileADC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSelectHexFileADC.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 13)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "Full path of ADC hex file"
        '
        'txtHexFileADC
        '
        Me.txtHexFileADC.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.txtHexFileADC.Location = New System.Drawing.Point(9, 103)
        Me.txtHexFileADC.Name = "txtHexFileADC"
        Me.txtHexFileADC.Size = New System.Drawing.Size(463, 19)
        Me.txtHexFileADC.TabIndex = 150
        '
        'lblChecksum
        '
        Me.lblChecksum.AutoSize = True
        Me.lblChecksum.Location = New System.Drawing.Point(293, 400)
        Me.lblChecksum.Name = "lblChecksum"
        Me.lblChecksum.Size = New System.Drawing.Size(60, 13)
        Me.lblChecksum.TabIndex = 147
        Me.lblChecksum.Text = "Checksum:"
        '
        'cmdSelectHexFileCharger
        '
        Me.cmdSelectHexFileCharger.Location = New System.Drawing.Point(480, 58)
        Me.cmdSelectHexFileCharger.Name = "cmdSelectHexFileCharger"
        Me.cmdSelectHexFileCharger.Size = New System.Drawing.Size(26, 23)
        Me.cmdSelectHexFileCharger.TabIndex = 1
        Me.cmdSelectHexFileCharger.Text = "..."
        Me.cmdSelectHexFileCharger.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSelectHexFileCharger.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Comments:"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.txtCustomerName.Location = New System.Drawing.Point(84, 144)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(387, 19)
        Me.txtCustomerName.TabIndex = 4
        '
        'cmdLoadSettings
        '
        Me.cmdLoadSettings.Location = New System.Drawing.Point(8, 389)
        Me.cmdLoadSettings.Name = "cmdLoadSettings"
        Me.cmdLoadSettings.Size = New System.Drawing.Size(228, 35)
        Me.cmdLoadSettings.TabIndex = 6
        Me.cmdLoadSettings.Text = "STEP 3: Load Settings From Selected Files"
        Me.cmdLoadSettings.UseVisualStyleBackColor = True
        '
        'cmdCreateCSIR
        '
        Me.cmdCreateCSIR.Location = New System.Drawing.Point(8, 439)
        Me.cmdCreateCSIR.Name = "cmdCreateCSIR"
        Me.cmdCreateCSIR.Size = New System.Drawing.Size(130, 35)
        Me.cmdCreateCSIR.TabIndex = 8
        Me.cmdCreateCSIR.Text = "STEP 4: Create CSIR"
        Me.cmdCreateCSIR.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(8, 44)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(134, 13)
        Me.Label48.TabIndex = 126
        Me.Label48.Text = "Full path of charger hex file"
        '
        'txtHexFileCharger
        '
        Me.txtHexFileCharger.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.txtHexFileCharger.Location = New System.Drawing.Point(8, 60)
        Me.txtHexFileCharger.Name = "txtHexFileCharger"
        Me.txtHexFileCharger.Size = New System.Drawing.Size(463, 19)
        Me.txtHexFileCharger.TabIndex = 0
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(24, 402)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(119, 35)
        Me.cmdPrint.TabIndex = 11
        Me.cmdPrint.Text = "Print Current Settings"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdReadOTP
        '
        Me.cmdReadOTP.Location = New System.Drawing.Point(12, 25)
        Me.cmdReadOTP.Name = "cmdReadOTP"
        Me.cmdReadOTP.Size = New System.Drawing.Size(123, 35)
        Me.cmdReadOTP.TabIndex = 7
        Me.cmdReadOTP.Text = "Read OTP From Part"
        Me.cmdReadOTP.UseVisualStyleBackColor = True
        '
        'cmdVerifyCSIR
        '
        Me.cmdVerifyCSIR.Location = New System.Drawing.Point(150, 106)
        Me.cmdVerifyCSIR.Name = "cmdVerifyCSIR"
        Me.cmdVerifyCSIR.Size = New System.Drawing.Size(90, 35)
        Me.cmdVerifyCSIR.TabIndex = 9
        Me.cmdVerifyCSIR.Text = "Compare"
        Me.cmdVerifyCSIR.UseVisualStyleBackColor = True
        '
        'lblChecksumFile
        '
        Me.lblChecksumFile.AutoSize = True
        Me.lblChecksumFile.Location = New System.Drawing.Point(14, 127)
        Me.lblChecksumFile.Name = "lblChecksumFile"
        Me.lblChecksumFile.Size = New System.Drawing.Size(60, 13)
        Me.lblChecksumFile.TabIndex = 155
        Me.lblChecksumFile.Text = "Checksum:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdLoadExistingCSIR)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.cboCSIRs)
        Me.GroupBox2.Controls.Add(Me.lblChecksumFile)
        Me.GroupBox2.Controls.Add(Me.cmdReadOTP)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(495, 196)
        Me.GroupBox2.TabIndex = 130
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Load Existing CSIR File"
        '
        'cmdLoadExistingCSIR
        '
        Me.cmdLoadExistingCSIR.Location = New System.Drawing.Point(226, 87)
        Me.cmdLoadExistingCSIR.Name = "cmdLoadExistingCSIR"
        Me.cmdLoadExistingCSIR.Size = New System.Drawing.Size(50, 21)
        Me.cmdLoadExistingCSIR.TabIndex = 158
        Me.cmdLoadExistingCSIR.Text = "Load"
        Me.cmdLoadExistingCSIR.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 13)
        Me.Label7.TabIndex = 157
        Me.Label7.Text = "Load Existing CSIRs"
        '
        'cboCSIRs
        '
        Me.cboCSIRs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCSIRs.FormattingEnabled = True
        Me.cboCSIRs.Location = New System.Drawing.Point(12, 87)
        Me.cboCSIRs.Name = "cboCSIRs"
        Me.cboCSIRs.Size = New System.Drawing.Size(208, 21)
        Me.cboCSIRs.TabIndex = 156
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cboCompare2)
        Me.GroupBox3.Controls.Add(Me.cmdVerifyCSIR)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.cboCompare1)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 220)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(495, 154)
        Me.GroupBox3.TabIndex = 131
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Compare CSIR Files"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 160
        Me.Label9.Text = "Select 2"
        '
        'cboCompare2
        '
        Me.cboCompare2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompare2.FormattingEnabled = True
        Me.cboCompare2.Location = New System.Drawing.Point(66, 66)
        Me.cboCompare2.Name = "cboCompare2"
        Me.cboCompare2.Size = New System.Drawing.Size(208, 21)
        Me.cboCompare2.TabIndex = 159
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "Select 1"
        '
        'cboCompare1
        '
        Me.cboCompare1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompare1.FormattingEnabled = True
        Me.cboCompare1.Location = New System.Drawing.Point(66, 30)
        Me.cboCompare1.Name = "cboCompare1"
        Me.cboCompare1.Size = New System.Drawing.Size(208, 21)
        Me.cboCompare1.TabIndex = 156
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(4, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(554, 523)
        Me.TabControl1.TabIndex = 132
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpTrimLocation)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(546, 497)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Create CSIR"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.cmdPrint)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(546, 497)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Load/Compare CSIRs"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'frmCreateVerifyCSIR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(565, 536)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCreateVerifyCSIR"
        Me.Text = "Create/Load CSIR"
        Me.grpTrimLocation.ResumeLayout(False)
        Me.grpTrimLocation.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtCSIRNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpTrimLocation As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtHexFileCharger As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerifyCSIR As System.Windows.Forms.Button
    Friend WithEvents cmdCreateCSIR As System.Windows.Forms.Button
    Friend WithEvents cmdLoadSettings As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelectHexFileCharger As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblChecksum As System.Windows.Forms.Label
    Friend WithEvents cmdReadOTP As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdSelectHexFileADC As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtHexFileADC As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCSIRFileName As System.Windows.Forms.Label
    Friend WithEvents lblR9F1 As System.Windows.Forms.Label
    Friend WithEvents lblR9F2 As System.Windows.Forms.Label
    Friend WithEvents lblChecksumFile As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboCSIRs As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLoadExistingCSIR As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboCompare1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cboCompare2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents optPart1381 As System.Windows.Forms.RadioButton
    Friend WithEvents optPart1380 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCSIRNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCSIRValueInFGOTP As System.Windows.Forms.Label
End Class
