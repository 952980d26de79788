<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserSettings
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
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.chkCaptions = New System.Windows.Forms.CheckBox()
        Me.cmdVerifyPathTrimTempl = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtTrimTemplateLocation = New System.Windows.Forms.TextBox()
        Me.grpTrimLocation = New System.Windows.Forms.GroupBox()
        Me.grpAppsFiles = New System.Windows.Forms.GroupBox()
        Me.cmdVerifyPathFGAppsFiles = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAppsFilesLocation = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtI2CSpeed = New System.Windows.Forms.NumericUpDown()
        Me.pnlTFDIO = New System.Windows.Forms.Panel()
        Me.cboTF_Seq_Select = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboTF_I2C_DIO_Select = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.optI2CHW = New System.Windows.Forms.RadioButton()
        Me.optI2CSW = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblVoltageLevel = New System.Windows.Forms.Label()
        Me.opt1p8 = New System.Windows.Forms.RadioButton()
        Me.opt3p3 = New System.Windows.Forms.RadioButton()
        Me.opt5p0 = New System.Windows.Forms.RadioButton()
        Me.grpTrimLocation.SuspendLayout()
        Me.grpAppsFiles.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        CType(Me.txtI2CSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTFDIO.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(16, 16)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(88, 32)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(120, 16)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 32)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'chkCaptions
        '
        Me.chkCaptions.AutoSize = True
        Me.chkCaptions.Location = New System.Drawing.Point(16, 63)
        Me.chkCaptions.Name = "chkCaptions"
        Me.chkCaptions.Size = New System.Drawing.Size(97, 17)
        Me.chkCaptions.TabIndex = 5
        Me.chkCaptions.Text = "Show Captions"
        Me.chkCaptions.UseVisualStyleBackColor = True
        '
        'cmdVerifyPathTrimTempl
        '
        Me.cmdVerifyPathTrimTempl.Location = New System.Drawing.Point(8, 56)
        Me.cmdVerifyPathTrimTempl.Name = "cmdVerifyPathTrimTempl"
        Me.cmdVerifyPathTrimTempl.Size = New System.Drawing.Size(80, 21)
        Me.cmdVerifyPathTrimTempl.TabIndex = 127
        Me.cmdVerifyPathTrimTempl.Text = "Verify Path"
        Me.cmdVerifyPathTrimTempl.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(8, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(138, 13)
        Me.Label48.TabIndex = 126
        Me.Label48.Text = "Location of trim file template"
        '
        'txtTrimTemplateLocation
        '
        Me.txtTrimTemplateLocation.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.txtTrimTemplateLocation.Location = New System.Drawing.Point(8, 32)
        Me.txtTrimTemplateLocation.Name = "txtTrimTemplateLocation"
        Me.txtTrimTemplateLocation.Size = New System.Drawing.Size(463, 19)
        Me.txtTrimTemplateLocation.TabIndex = 125
        Me.txtTrimTemplateLocation.Text = "M:\Public Documents\Windows GUIs\Trim Files"
        '
        'grpTrimLocation
        '
        Me.grpTrimLocation.Controls.Add(Me.grpAppsFiles)
        Me.grpTrimLocation.Controls.Add(Me.CheckBox1)
        Me.grpTrimLocation.Controls.Add(Me.cmdVerifyPathTrimTempl)
        Me.grpTrimLocation.Controls.Add(Me.Label48)
        Me.grpTrimLocation.Controls.Add(Me.txtTrimTemplateLocation)
        Me.grpTrimLocation.Location = New System.Drawing.Point(8, 119)
        Me.grpTrimLocation.Name = "grpTrimLocation"
        Me.grpTrimLocation.Size = New System.Drawing.Size(481, 234)
        Me.grpTrimLocation.TabIndex = 128
        Me.grpTrimLocation.TabStop = False
        '
        'grpAppsFiles
        '
        Me.grpAppsFiles.Controls.Add(Me.cmdVerifyPathFGAppsFiles)
        Me.grpAppsFiles.Controls.Add(Me.Label2)
        Me.grpAppsFiles.Controls.Add(Me.txtAppsFilesLocation)
        Me.grpAppsFiles.Location = New System.Drawing.Point(0, 94)
        Me.grpAppsFiles.Name = "grpAppsFiles"
        Me.grpAppsFiles.Size = New System.Drawing.Size(481, 88)
        Me.grpAppsFiles.TabIndex = 134
        Me.grpAppsFiles.TabStop = False
        '
        'cmdVerifyPathFGAppsFiles
        '
        Me.cmdVerifyPathFGAppsFiles.Location = New System.Drawing.Point(8, 56)
        Me.cmdVerifyPathFGAppsFiles.Name = "cmdVerifyPathFGAppsFiles"
        Me.cmdVerifyPathFGAppsFiles.Size = New System.Drawing.Size(80, 21)
        Me.cmdVerifyPathFGAppsFiles.TabIndex = 127
        Me.cmdVerifyPathFGAppsFiles.Text = "Verify Path"
        Me.cmdVerifyPathFGAppsFiles.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 13)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Location of Apps files"
        '
        'txtAppsFilesLocation
        '
        Me.txtAppsFilesLocation.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.txtAppsFilesLocation.Location = New System.Drawing.Point(8, 32)
        Me.txtAppsFilesLocation.Name = "txtAppsFilesLocation"
        Me.txtAppsFilesLocation.Size = New System.Drawing.Size(463, 19)
        Me.txtAppsFilesLocation.TabIndex = 125
        Me.txtAppsFilesLocation.Text = "M:\Public Documents\Windows GUIs\8950OTPFiles"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(11, 201)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(272, 17)
        Me.CheckBox1.TabIndex = 133
        Me.CheckBox1.Text = "Color Code Registers Grid Per Badger Register Type"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.cmdCancel)
        Me.pnlButtons.Controls.Add(Me.cmdSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 125)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(635, 56)
        Me.pnlButtons.TabIndex = 130
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 13)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "I2C Speed Multiplier (1 = Fastest, 20 = Slowest)"
        '
        'txtI2CSpeed
        '
        Me.txtI2CSpeed.Location = New System.Drawing.Point(267, 29)
        Me.txtI2CSpeed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtI2CSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtI2CSpeed.Name = "txtI2CSpeed"
        Me.txtI2CSpeed.Size = New System.Drawing.Size(52, 20)
        Me.txtI2CSpeed.TabIndex = 132
        Me.txtI2CSpeed.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'pnlTFDIO
        '
        Me.pnlTFDIO.Controls.Add(Me.cboTF_Seq_Select)
        Me.pnlTFDIO.Controls.Add(Me.Label4)
        Me.pnlTFDIO.Controls.Add(Me.cboTF_I2C_DIO_Select)
        Me.pnlTFDIO.Controls.Add(Me.Label3)
        Me.pnlTFDIO.Location = New System.Drawing.Point(8, 362)
        Me.pnlTFDIO.Name = "pnlTFDIO"
        Me.pnlTFDIO.Size = New System.Drawing.Size(316, 99)
        Me.pnlTFDIO.TabIndex = 145
        '
        'cboTF_Seq_Select
        '
        Me.cboTF_Seq_Select.FormattingEnabled = True
        Me.cboTF_Seq_Select.Location = New System.Drawing.Point(126, 59)
        Me.cboTF_Seq_Select.Name = "cboTF_Seq_Select"
        Me.cboTF_Seq_Select.Size = New System.Drawing.Size(182, 21)
        Me.cboTF_Seq_Select.TabIndex = 145
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 13)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "TF Sequencer Select"
        '
        'cboTF_I2C_DIO_Select
        '
        Me.cboTF_I2C_DIO_Select.FormattingEnabled = True
        Me.cboTF_I2C_DIO_Select.Location = New System.Drawing.Point(126, 19)
        Me.cboTF_I2C_DIO_Select.Name = "cboTF_I2C_DIO_Select"
        Me.cboTF_I2C_DIO_Select.Size = New System.Drawing.Size(182, 21)
        Me.cboTF_I2C_DIO_Select.TabIndex = 143
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "TF I2C DIO Select"
        '
        'optI2CHW
        '
        Me.optI2CHW.AutoSize = True
        Me.optI2CHW.Location = New System.Drawing.Point(105, 20)
        Me.optI2CHW.Name = "optI2CHW"
        Me.optI2CHW.Size = New System.Drawing.Size(63, 17)
        Me.optI2CHW.TabIndex = 147
        Me.optI2CHW.Text = "I2C HW"
        Me.optI2CHW.UseVisualStyleBackColor = True
        '
        'optI2CSW
        '
        Me.optI2CSW.AutoSize = True
        Me.optI2CSW.Checked = True
        Me.optI2CSW.Location = New System.Drawing.Point(23, 20)
        Me.optI2CSW.Name = "optI2CSW"
        Me.optI2CSW.Size = New System.Drawing.Size(62, 17)
        Me.optI2CSW.TabIndex = 146
        Me.optI2CSW.TabStop = True
        Me.optI2CSW.Text = "I2C SW"
        Me.optI2CSW.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optI2CHW)
        Me.GroupBox1.Controls.Add(Me.optI2CSW)
        Me.GroupBox1.Location = New System.Drawing.Point(339, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 41)
        Me.GroupBox1.TabIndex = 148
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select I2C Type"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblVoltageLevel)
        Me.GroupBox2.Controls.Add(Me.opt1p8)
        Me.GroupBox2.Controls.Add(Me.opt3p3)
        Me.GroupBox2.Controls.Add(Me.opt5p0)
        Me.GroupBox2.Location = New System.Drawing.Point(339, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(289, 61)
        Me.GroupBox2.TabIndex = 149
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select I2C Voltage Level"
        '
        'lblVoltageLevel
        '
        Me.lblVoltageLevel.AutoSize = True
        Me.lblVoltageLevel.Location = New System.Drawing.Point(10, 41)
        Me.lblVoltageLevel.Name = "lblVoltageLevel"
        Me.lblVoltageLevel.Size = New System.Drawing.Size(193, 13)
        Me.lblVoltageLevel.TabIndex = 149
        Me.lblVoltageLevel.Text = "Dongle switch S2 = 5V; S3 = don't care"
        '
        'opt1p8
        '
        Me.opt1p8.AutoSize = True
        Me.opt1p8.Location = New System.Drawing.Point(160, 20)
        Me.opt1p8.Name = "opt1p8"
        Me.opt1p8.Size = New System.Drawing.Size(47, 17)
        Me.opt1p8.TabIndex = 148
        Me.opt1p8.Text = "1.8V"
        Me.opt1p8.UseVisualStyleBackColor = True
        '
        'opt3p3
        '
        Me.opt3p3.AutoSize = True
        Me.opt3p3.Location = New System.Drawing.Point(87, 20)
        Me.opt3p3.Name = "opt3p3"
        Me.opt3p3.Size = New System.Drawing.Size(47, 17)
        Me.opt3p3.TabIndex = 147
        Me.opt3p3.Text = "3.3V"
        Me.opt3p3.UseVisualStyleBackColor = True
        '
        'opt5p0
        '
        Me.opt5p0.AutoSize = True
        Me.opt5p0.Checked = True
        Me.opt5p0.Location = New System.Drawing.Point(23, 20)
        Me.opt5p0.Name = "opt5p0"
        Me.opt5p0.Size = New System.Drawing.Size(38, 17)
        Me.opt5p0.TabIndex = 146
        Me.opt5p0.TabStop = True
        Me.opt5p0.Text = "5V"
        Me.opt5p0.UseVisualStyleBackColor = True
        '
        'frmUserSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 181)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlTFDIO)
        Me.Controls.Add(Me.txtI2CSpeed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.grpTrimLocation)
        Me.Controls.Add(Me.chkCaptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUserSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.grpTrimLocation.ResumeLayout(False)
        Me.grpTrimLocation.PerformLayout()
        Me.grpAppsFiles.ResumeLayout(False)
        Me.grpAppsFiles.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.txtI2CSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTFDIO.ResumeLayout(False)
        Me.pnlTFDIO.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents chkCaptions As System.Windows.Forms.CheckBox
    Friend WithEvents cmdVerifyPathTrimTempl As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtTrimTemplateLocation As System.Windows.Forms.TextBox
    Friend WithEvents grpTrimLocation As System.Windows.Forms.GroupBox
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtI2CSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents grpAppsFiles As System.Windows.Forms.GroupBox
    Friend WithEvents cmdVerifyPathFGAppsFiles As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAppsFilesLocation As System.Windows.Forms.TextBox
    Friend WithEvents pnlTFDIO As System.Windows.Forms.Panel
    Friend WithEvents cboTF_I2C_DIO_Select As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTF_Seq_Select As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents optI2CHW As System.Windows.Forms.RadioButton
    Friend WithEvents optI2CSW As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVoltageLevel As System.Windows.Forms.Label
    Friend WithEvents opt1p8 As System.Windows.Forms.RadioButton
    Friend WithEvents opt3p3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5p0 As System.Windows.Forms.RadioButton
End Class
