Partial Class frmADC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(648, 37)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 7
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(107, 219)
        Me.TableLayoutPanel12.TabIndex = 9
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH7, 0, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH6, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH5, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH4, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH3, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH2, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.chkHWConvNeededCH1, 0, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(314, 37)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 7
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(25, 219)
        Me.TableLayoutPanel10.TabIndex = 194
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH7, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH6, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH5, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH4, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH3, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH2, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.chkLongHWSettlingEnableCH1, 0, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(409, 37)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 7
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(25, 219)
        Me.TableLayoutPanel11.TabIndex = 195
        '
        'lblLongHWSettleDelay
        '
        Me.lblLongHWSettleDelay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLongHWSettleDelay.AutoSize = True
        Me.lblLongHWSettleDelay.Location = New System.Drawing.Point(26, 115)
        Me.lblLongHWSettleDelay.Name = "lblLongHWSettleDelay"
        Me.lblLongHWSettleDelay.Size = New System.Drawing.Size(139, 13)
        Me.lblLongHWSettleDelay.TabIndex = 198
        Me.lblLongHWSettleDelay.Text = "cboLongHWSettleDelay"
        '
        'lblHWSettleDelay
        '
        Me.lblHWSettleDelay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblHWSettleDelay.AutoSize = True
        Me.lblHWSettleDelay.Location = New System.Drawing.Point(26, 145)
        Me.lblHWSettleDelay.Name = "lblHWSettleDelay"
        Me.lblHWSettleDelay.Size = New System.Drawing.Size(112, 13)
        Me.lblHWSettleDelay.TabIndex = 197
        Me.lblHWSettleDelay.Text = "cboHWSettleDelay"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label139)
        Me.GroupBox1.Controls.Add(Me.Label140)
        Me.GroupBox1.Controls.Add(Me.txtBatteryThermBeta)
        Me.GroupBox1.Controls.Add(Me.txtBatteryThermR1)
        Me.GroupBox1.Controls.Add(Me.Label141)
        Me.GroupBox1.Controls.Add(Me.Label142)
        Me.GroupBox1.Controls.Add(Me.Label143)
        Me.GroupBox1.Controls.Add(Me.txtBatteryThermRT)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(12, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(309, 90)
        Me.GroupBox1.TabIndex = 231
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Battery Thermistor Calculation Constants"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.ForeColor = System.Drawing.Color.Maroon
        Me.Label139.Location = New System.Drawing.Point(199, 26)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(33, 13)
        Me.Label139.TabIndex = 230
        Me.Label139.Text = "Beta"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.ForeColor = System.Drawing.Color.Maroon
        Me.Label140.Location = New System.Drawing.Point(109, 63)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(47, 13)
        Me.Label140.TabIndex = 227
        Me.Label140.Text = "kOhms"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBatteryThermBeta
        '
        Me.txtBatteryThermBeta.ForeColor = System.Drawing.Color.Maroon
        Me.txtBatteryThermBeta.Location = New System.Drawing.Point(234, 24)
        Me.txtBatteryThermBeta.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtBatteryThermBeta.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtBatteryThermBeta.Name = "txtBatteryThermBeta"
        Me.txtBatteryThermBeta.Size = New System.Drawing.Size(69, 21)
        Me.txtBatteryThermBeta.TabIndex = 229
        Me.txtBatteryThermBeta.Value = New Decimal(New Integer() {4250, 0, 0, 0})
        '
        'txtBatteryThermR1
        '
        Me.txtBatteryThermR1.DecimalPlaces = 1
        Me.txtBatteryThermR1.ForeColor = System.Drawing.Color.Maroon
        Me.txtBatteryThermR1.Location = New System.Drawing.Point(35, 24)
        Me.txtBatteryThermR1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtBatteryThermR1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtBatteryThermR1.Name = "txtBatteryThermR1"
        Me.txtBatteryThermR1.Size = New System.Drawing.Size(69, 21)
        Me.txtBatteryThermR1.TabIndex = 223
        Me.txtBatteryThermR1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.ForeColor = System.Drawing.Color.Maroon
        Me.Label141.Location = New System.Drawing.Point(11, 63)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(22, 13)
        Me.Label141.TabIndex = 228
        Me.Label141.Text = "RT"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.ForeColor = System.Drawing.Color.Maroon
        Me.Label142.Location = New System.Drawing.Point(109, 26)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(47, 13)
        Me.Label142.TabIndex = 224
        Me.Label142.Text = "kOhms"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.ForeColor = System.Drawing.Color.Maroon
        Me.Label143.Location = New System.Drawing.Point(11, 26)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(22, 13)
        Me.Label143.TabIndex = 225
        Me.Label143.Text = "R1"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBatteryThermRT
        '
        Me.txtBatteryThermRT.DecimalPlaces = 1
        Me.txtBatteryThermRT.ForeColor = System.Drawing.Color.Maroon
        Me.txtBatteryThermRT.Location = New System.Drawing.Point(35, 61)
        Me.txtBatteryThermRT.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtBatteryThermRT.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtBatteryThermRT.Name = "txtBatteryThermRT"
        Me.txtBatteryThermRT.Size = New System.Drawing.Size(69, 21)
        Me.txtBatteryThermRT.TabIndex = 226
        Me.txtBatteryThermRT.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabTADCConfig)
        Me.tabMain.Controls.Add(Me.tabThresholds)
        Me.tabMain.HotTrack = True
        Me.tabMain.ItemSize = New System.Drawing.Size(130, 20)
        Me.tabMain.Location = New System.Drawing.Point(15, 49)
        Me.tabMain.Margin = New System.Windows.Forms.Padding(6)
        Me.tabMain.Multiline = True
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Drawing.Point(10, 3)
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(796, 566)
        Me.tabMain.TabIndex = 60
        '
        'tabThresholds
        '
        Me.tabThresholds.Controls.Add(Me.GroupBox2)
        Me.tabThresholds.Controls.Add(Me.TableLayoutPanel3)
        Me.tabThresholds.Controls.Add(Me.GroupBox1)
        Me.tabThresholds.Location = New System.Drawing.Point(4, 24)
        Me.tabThresholds.Name = "tabThresholds"
        Me.tabThresholds.Size = New System.Drawing.Size(788, 538)
        Me.tabThresholds.TabIndex = 1
        Me.tabThresholds.Text = "Thermistor Threshold Settings"
        Me.tabThresholds.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtSkinThermBeta)
        Me.GroupBox2.Controls.Add(Me.txtSkinThermR1)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.txtSkinThermRT)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(360, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(309, 90)
        Me.GroupBox2.TabIndex = 232
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Skin Thermistor Calculation Constants"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(199, 26)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 13)
        Me.Label34.TabIndex = 230
        Me.Label34.Text = "Beta"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(109, 63)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 13)
        Me.Label35.TabIndex = 227
        Me.Label35.Text = "kOhms"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSkinThermBeta
        '
        Me.txtSkinThermBeta.ForeColor = System.Drawing.Color.Maroon
        Me.txtSkinThermBeta.Location = New System.Drawing.Point(234, 24)
        Me.txtSkinThermBeta.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSkinThermBeta.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSkinThermBeta.Name = "txtSkinThermBeta"
        Me.txtSkinThermBeta.Size = New System.Drawing.Size(69, 21)
        Me.txtSkinThermBeta.TabIndex = 229
        Me.txtSkinThermBeta.Value = New Decimal(New Integer() {4250, 0, 0, 0})
        '
        'txtSkinThermR1
        '
        Me.txtSkinThermR1.DecimalPlaces = 1
        Me.txtSkinThermR1.ForeColor = System.Drawing.Color.Maroon
        Me.txtSkinThermR1.Location = New System.Drawing.Point(35, 24)
        Me.txtSkinThermR1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSkinThermR1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSkinThermR1.Name = "txtSkinThermR1"
        Me.txtSkinThermR1.Size = New System.Drawing.Size(69, 21)
        Me.txtSkinThermR1.TabIndex = 223
        Me.txtSkinThermR1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(11, 63)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 13)
        Me.Label36.TabIndex = 228
        Me.Label36.Text = "RT"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(109, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 13)
        Me.Label37.TabIndex = 224
        Me.Label37.Text = "kOhms"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(11, 26)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 13)
        Me.Label38.TabIndex = 225
        Me.Label38.Text = "R1"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSkinThermRT
        '
        Me.txtSkinThermRT.DecimalPlaces = 1
        Me.txtSkinThermRT.ForeColor = System.Drawing.Color.Maroon
        Me.txtSkinThermRT.Location = New System.Drawing.Point(35, 61)
        Me.txtSkinThermRT.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSkinThermRT.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSkinThermRT.Name = "txtSkinThermRT"
        Me.txtSkinThermRT.Size = New System.Drawing.Size(69, 21)
        Me.txtSkinThermRT.TabIndex = 226
        Me.txtSkinThermRT.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.01428!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.99643!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.99643!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.99643!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.99643!))
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH4_CH1, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH3_CH3, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH3_CH2, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH3_CH1, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH2_CH3, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH2_CH2, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH2_CH1, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH1_CH3, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH1_CH2, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold3_CH1_Hyst, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold2_CH1_Hyst, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold4_CH1_Hyst, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold3_CH3, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold1_CH1_Hyst, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold3_CH2, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold2_CH3, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold2_CH2, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold1_CH3, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold1_CH2, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold4_CH1, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold2_CH1, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold3_CH1, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.dudThreshold1_CH1, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlDir_TH1_CH1, 1, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(12, 152)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(762, 278)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 258)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(224, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Battery Temperature Hysteresis Value"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(211, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Die Temperature Comparison Value"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(217, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Skin Temperature Comparison Value"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 148)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(234, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Battery Temperature Comparison Value"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Die Temperature"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Skin Temperature Direction"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Battery Temperature Direction"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(250, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Jeita Hot Soft Limit"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(376, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Jeita Cold Soft Limit"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(506, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Jeita Hot Hard Limit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(633, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Jeita Cold Hard Limit"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTelemetryEnable
        '
        Me.chkTelemetryEnable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTelemetryEnable.AutoSize = True
        Me.chkTelemetryEnable.HiddenInGUI = False
        Me.chkTelemetryEnable.SettingIndex = 0
        Me.chkTelemetryEnable.InversePolarity = False
        Me.chkTelemetryEnable.Location = New System.Drawing.Point(18, 25)
        Me.chkTelemetryEnable.Name = "chkTelemetryEnable"
        Me.chkTelemetryEnable.NumOfBits = 0
        Me.chkTelemetryEnable.PartFamilyList = Nothing
        Me.chkTelemetryEnable.PartModule = Nothing
        Me.chkTelemetryEnable.Register = CType(0, Long)
        Me.chkTelemetryEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTelemetryEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTelemetryEnable.Size = New System.Drawing.Size(141, 17)
        Me.chkTelemetryEnable.StartingBit = 0
        Me.chkTelemetryEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTelemetryEnable.TabIndex = 197
        Me.chkTelemetryEnable.Text = "chkTelemetryEnable"
        Me.chkTelemetryEnable.UseVisualStyleBackColor = True
        '
        'ovlThreshold1_CH1
        '
        Me.ovlThreshold1_CH1.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold1_CH1.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold1_CH1.FillColor = System.Drawing.Color.White
        Me.ovlThreshold1_CH1.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold1_CH1.HiddenInGUI = False
        Me.ovlThreshold1_CH1.SettingIndex = 0
        Me.ovlThreshold1_CH1.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold1_CH1.Name = "ovlThreshold1_CH1"
        Me.ovlThreshold1_CH1.NumOfBits = 0
        Me.ovlThreshold1_CH1.PartFamilyList = Nothing
        Me.ovlThreshold1_CH1.PartModule = Nothing
        Me.ovlThreshold1_CH1.Register = CType(0, Long)
        Me.ovlThreshold1_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold1_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold1_CH1.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold1_CH1.StartingBit = 0
        Me.ovlThreshold1_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold1_CH1.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold4_CH1
        '
        Me.ovlThreshold4_CH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlThreshold4_CH1.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold4_CH1.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold4_CH1.FillColor = System.Drawing.Color.White
        Me.ovlThreshold4_CH1.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold4_CH1.HiddenInGUI = False
        Me.ovlThreshold4_CH1.SettingIndex = 0
        Me.ovlThreshold4_CH1.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold4_CH1.Name = "ovlThreshold4_CH1"
        Me.ovlThreshold4_CH1.NumOfBits = 0
        Me.ovlThreshold4_CH1.PartFamilyList = Nothing
        Me.ovlThreshold4_CH1.PartModule = Nothing
        Me.ovlThreshold4_CH1.Register = CType(0, Long)
        Me.ovlThreshold4_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold4_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold4_CH1.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold4_CH1.StartingBit = 0
        Me.ovlThreshold4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold4_CH1.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold1_CH2
        '
        Me.ovlThreshold1_CH2.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold1_CH2.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold1_CH2.FillColor = System.Drawing.Color.White
        Me.ovlThreshold1_CH2.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold1_CH2.HiddenInGUI = False
        Me.ovlThreshold1_CH2.SettingIndex = 0
        Me.ovlThreshold1_CH2.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold1_CH2.Name = "ovlThreshold1_CH2"
        Me.ovlThreshold1_CH2.NumOfBits = 0
        Me.ovlThreshold1_CH2.PartFamilyList = Nothing
        Me.ovlThreshold1_CH2.PartModule = Nothing
        Me.ovlThreshold1_CH2.Register = CType(0, Long)
        Me.ovlThreshold1_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold1_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold1_CH2.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold1_CH2.StartingBit = 0
        Me.ovlThreshold1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold1_CH2.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold2_CH2
        '
        Me.ovlThreshold2_CH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlThreshold2_CH2.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold2_CH2.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold2_CH2.FillColor = System.Drawing.Color.White
        Me.ovlThreshold2_CH2.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold2_CH2.HiddenInGUI = False
        Me.ovlThreshold2_CH2.SettingIndex = 0
        Me.ovlThreshold2_CH2.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold2_CH2.Name = "ovlThreshold2_CH2"
        Me.ovlThreshold2_CH2.NumOfBits = 0
        Me.ovlThreshold2_CH2.PartFamilyList = Nothing
        Me.ovlThreshold2_CH2.PartModule = Nothing
        Me.ovlThreshold2_CH2.Register = CType(0, Long)
        Me.ovlThreshold2_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold2_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold2_CH2.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold2_CH2.StartingBit = 0
        Me.ovlThreshold2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold2_CH2.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold2_CH3
        '
        Me.ovlThreshold2_CH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlThreshold2_CH3.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold2_CH3.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold2_CH3.FillColor = System.Drawing.Color.White
        Me.ovlThreshold2_CH3.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold2_CH3.HiddenInGUI = False
        Me.ovlThreshold2_CH3.SettingIndex = 0
        Me.ovlThreshold2_CH3.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold2_CH3.Name = "ovlThreshold2_CH3"
        Me.ovlThreshold2_CH3.NumOfBits = 0
        Me.ovlThreshold2_CH3.PartFamilyList = Nothing
        Me.ovlThreshold2_CH3.PartModule = Nothing
        Me.ovlThreshold2_CH3.Register = CType(0, Long)
        Me.ovlThreshold2_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold2_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold2_CH3.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold2_CH3.StartingBit = 0
        Me.ovlThreshold2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold2_CH3.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold3_CH3
        '
        Me.ovlThreshold3_CH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlThreshold3_CH3.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold3_CH3.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold3_CH3.FillColor = System.Drawing.Color.White
        Me.ovlThreshold3_CH3.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold3_CH3.HiddenInGUI = False
        Me.ovlThreshold3_CH3.SettingIndex = 0
        Me.ovlThreshold3_CH3.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold3_CH3.Name = "ovlThreshold3_CH3"
        Me.ovlThreshold3_CH3.NumOfBits = 0
        Me.ovlThreshold3_CH3.PartFamilyList = Nothing
        Me.ovlThreshold3_CH3.PartModule = Nothing
        Me.ovlThreshold3_CH3.Register = CType(0, Long)
        Me.ovlThreshold3_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold3_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold3_CH3.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold3_CH3.StartingBit = 0
        Me.ovlThreshold3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold3_CH3.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold2_CH1
        '
        Me.ovlThreshold2_CH1.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold2_CH1.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold2_CH1.FillColor = System.Drawing.Color.White
        Me.ovlThreshold2_CH1.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold2_CH1.HiddenInGUI = False
        Me.ovlThreshold2_CH1.SettingIndex = 0
        Me.ovlThreshold2_CH1.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold2_CH1.Name = "ovlThreshold2_CH1"
        Me.ovlThreshold2_CH1.NumOfBits = 0
        Me.ovlThreshold2_CH1.PartFamilyList = Nothing
        Me.ovlThreshold2_CH1.PartModule = Nothing
        Me.ovlThreshold2_CH1.Register = CType(0, Long)
        Me.ovlThreshold2_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold2_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold2_CH1.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold2_CH1.StartingBit = 0
        Me.ovlThreshold2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold2_CH1.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold1_CH3
        '
        Me.ovlThreshold1_CH3.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold1_CH3.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold1_CH3.FillColor = System.Drawing.Color.White
        Me.ovlThreshold1_CH3.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold1_CH3.HiddenInGUI = False
        Me.ovlThreshold1_CH3.SettingIndex = 0
        Me.ovlThreshold1_CH3.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold1_CH3.Name = "ovlThreshold1_CH3"
        Me.ovlThreshold1_CH3.NumOfBits = 0
        Me.ovlThreshold1_CH3.PartFamilyList = Nothing
        Me.ovlThreshold1_CH3.PartModule = Nothing
        Me.ovlThreshold1_CH3.Register = CType(0, Long)
        Me.ovlThreshold1_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold1_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold1_CH3.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold1_CH3.StartingBit = 0
        Me.ovlThreshold1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold1_CH3.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold3_CH1
        '
        Me.ovlThreshold3_CH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlThreshold3_CH1.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold3_CH1.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold3_CH1.FillColor = System.Drawing.Color.White
        Me.ovlThreshold3_CH1.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold3_CH1.HiddenInGUI = False
        Me.ovlThreshold3_CH1.SettingIndex = 0
        Me.ovlThreshold3_CH1.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold3_CH1.Name = "ovlThreshold3_CH1"
        Me.ovlThreshold3_CH1.NumOfBits = 0
        Me.ovlThreshold3_CH1.PartFamilyList = Nothing
        Me.ovlThreshold3_CH1.PartModule = Nothing
        Me.ovlThreshold3_CH1.Register = CType(0, Long)
        Me.ovlThreshold3_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold3_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold3_CH1.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold3_CH1.StartingBit = 0
        Me.ovlThreshold3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold3_CH1.TrueColor = System.Drawing.Color.Empty
        '
        'ovlThreshold3_CH2
        '
        Me.ovlThreshold3_CH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlThreshold3_CH2.BackColor = System.Drawing.Color.Transparent
        Me.ovlThreshold3_CH2.FalseColor = System.Drawing.Color.Empty
        Me.ovlThreshold3_CH2.FillColor = System.Drawing.Color.White
        Me.ovlThreshold3_CH2.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlThreshold3_CH2.HiddenInGUI = False
        Me.ovlThreshold3_CH2.SettingIndex = 0
        Me.ovlThreshold3_CH2.Location = New System.Drawing.Point(10, 2)
        Me.ovlThreshold3_CH2.Name = "ovlThreshold3_CH2"
        Me.ovlThreshold3_CH2.NumOfBits = 0
        Me.ovlThreshold3_CH2.PartFamilyList = Nothing
        Me.ovlThreshold3_CH2.PartModule = Nothing
        Me.ovlThreshold3_CH2.Register = CType(0, Long)
        Me.ovlThreshold3_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlThreshold3_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThreshold3_CH2.Size = New System.Drawing.Size(10, 10)
        Me.ovlThreshold3_CH2.StartingBit = 0
        Me.ovlThreshold3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThreshold3_CH2.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH1
        '
        Me.ovlSWConversionDoneCH1.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH1.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH1.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH1.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlSWConversionDoneCH1.HiddenInGUI = False
        Me.ovlSWConversionDoneCH1.SettingIndex = 0
        Me.ovlSWConversionDoneCH1.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH1.Name = "ovlSWConversionDoneCH1"
        Me.ovlSWConversionDoneCH1.NumOfBits = 0
        Me.ovlSWConversionDoneCH1.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH1.PartModule = Nothing
        Me.ovlSWConversionDoneCH1.Register = CType(0, Long)
        Me.ovlSWConversionDoneCH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH1.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH1.StartingBit = 0
        Me.ovlSWConversionDoneCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH1.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH2
        '
        Me.ovlSWConversionDoneCH2.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH2.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH2.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH2.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlSWConversionDoneCH2.HiddenInGUI = False
        Me.ovlSWConversionDoneCH2.SettingIndex = 0
        Me.ovlSWConversionDoneCH2.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH2.Name = "ovlSWConversionDoneCH2"
        Me.ovlSWConversionDoneCH2.NumOfBits = 0
        Me.ovlSWConversionDoneCH2.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH2.PartModule = Nothing
        Me.ovlSWConversionDoneCH2.Register = CType(0, Long)
        Me.ovlSWConversionDoneCH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH2.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH2.StartingBit = 0
        Me.ovlSWConversionDoneCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH2.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH6
        '
        Me.ovlSWConversionDoneCH6.Anchor = System.Windows.Forms.AnchorStyles.None

    End Sub

End Class
