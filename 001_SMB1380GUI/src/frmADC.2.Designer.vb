Partial Class frmADC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel10.Controls.Add(Me.ShapeContainer9)
        Panel10.Location = New System.Drawing.Point(57, 85)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(31, 14)
        Panel10.TabIndex = 295
        ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer9.Name = "ShapeContainer9"
        ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold2_CH3})
        ShapeContainer9.Size = New System.Drawing.Size(31, 14)
        ShapeContainer9.TabIndex = 0
        ShapeContainer9.TabStop = False
        Panel7.Controls.Add(Me.ShapeContainer6)
        Panel7.Location = New System.Drawing.Point(108, 85)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(31, 14)
        Panel7.TabIndex = 301
        ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer6.Name = "ShapeContainer6"
        ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold3_CH3})
        ShapeContainer6.Size = New System.Drawing.Size(31, 14)
        ShapeContainer6.TabIndex = 0
        ShapeContainer6.TabStop = False
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Maroon
        Label7.Location = New System.Drawing.Point(10, 29)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(29, 13)
        Label7.TabIndex = 296
        Label7.Text = "TH1"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Maroon
        Label5.Location = New System.Drawing.Point(110, 29)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(29, 13)
        Label5.TabIndex = 300
        Label5.Text = "TH3"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel12.Controls.Add(Me.ShapeContainer11)
        Panel12.Location = New System.Drawing.Point(57, 53)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(31, 14)
        Panel12.TabIndex = 291
        ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer11.Name = "ShapeContainer11"
        ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold2_CH1})
        ShapeContainer11.Size = New System.Drawing.Size(31, 14)
        ShapeContainer11.TabIndex = 0
        ShapeContainer11.TabStop = False
        Panel13.Controls.Add(Me.ShapeContainer12)
        Panel13.Location = New System.Drawing.Point(8, 85)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(31, 14)
        Panel13.TabIndex = 289
        ShapeContainer12.Location = New System.Drawing.Point(0, 0)
        ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer12.Name = "ShapeContainer12"
        ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold1_CH3})
        ShapeContainer12.Size = New System.Drawing.Size(31, 14)
        ShapeContainer12.TabIndex = 0
        ShapeContainer12.TabStop = False
        Panel9.Controls.Add(Me.ShapeContainer8)
        Panel9.Location = New System.Drawing.Point(108, 53)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(31, 14)
        Panel9.TabIndex = 297
        ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer8.Name = "ShapeContainer8"
        ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold3_CH1})
        ShapeContainer8.Size = New System.Drawing.Size(31, 14)
        ShapeContainer8.TabIndex = 0
        ShapeContainer8.TabStop = False
        Panel8.Controls.Add(Me.ShapeContainer7)
        Panel8.Location = New System.Drawing.Point(108, 68)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(31, 14)
        Panel8.TabIndex = 299
        ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer7.Name = "ShapeContainer7"
        ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold3_CH2})
        ShapeContainer7.Size = New System.Drawing.Size(31, 14)
        ShapeContainer7.TabIndex = 0
        ShapeContainer7.TabStop = False
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Maroon
        Label6.Location = New System.Drawing.Point(59, 29)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(29, 13)
        Label6.TabIndex = 298
        Label6.Text = "TH2"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        grpStatusNoTab1.Controls.Add(Me.Label39)
        grpStatusNoTab1.Controls.Add(Me.Panel364)
        grpStatusNoTab1.Controls.Add(Me.lblSWConversionDoneCH1)
        grpStatusNoTab1.Controls.Add(Me.Label274)
        grpStatusNoTab1.Controls.Add(Me.Panel365)
        grpStatusNoTab1.Controls.Add(Me.Panel360)
        grpStatusNoTab1.Controls.Add(Me.Panel359)
        grpStatusNoTab1.Controls.Add(Me.Label280)
        grpStatusNoTab1.Controls.Add(Me.Label275)
        grpStatusNoTab1.Controls.Add(Me.Panel361)
        grpStatusNoTab1.Controls.Add(Me.Panel363)
        grpStatusNoTab1.Controls.Add(Me.Label276)
        grpStatusNoTab1.Controls.Add(Me.Label278)
        grpStatusNoTab1.Controls.Add(Me.Panel362)
        grpStatusNoTab1.Controls.Add(Me.Label277)
        grpStatusNoTab1.Location = New System.Drawing.Point(20, 17)
        grpStatusNoTab1.Name = "grpStatusNoTab1"
        grpStatusNoTab1.Size = New System.Drawing.Size(198, 167)
        grpStatusNoTab1.TabIndex = 2
        Label39.BackColor = System.Drawing.Color.LightCyan
        Label39.Dock = System.Windows.Forms.DockStyle.Top
        Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Blue
        Label39.Location = New System.Drawing.Point(0, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(198, 24)
        Label39.TabIndex = 9
        Label39.Text = "Software Conversion Done"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel364.Controls.Add(Me.ShapeContainer343)
        Panel364.Location = New System.Drawing.Point(159, 35)
        Panel364.Name = "Panel364"
        Panel364.Size = New System.Drawing.Size(31, 14)
        Panel364.TabIndex = 265
        ShapeContainer343.Location = New System.Drawing.Point(0, 0)
        ShapeContainer343.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer343.Name = "ShapeContainer343"
        ShapeContainer343.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH1})
        ShapeContainer343.Size = New System.Drawing.Size(31, 14)
        ShapeContainer343.TabIndex = 0
        ShapeContainer343.TabStop = False
        lblSWConversionDoneCH1.AutoSize = True
        lblSWConversionDoneCH1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSWConversionDoneCH1.ForeColor = System.Drawing.Color.Maroon
        lblSWConversionDoneCH1.Location = New System.Drawing.Point(12, 34)
        lblSWConversionDoneCH1.Name = "lblSWConversionDoneCH1"
        lblSWConversionDoneCH1.Size = New System.Drawing.Size(126, 13)
        lblSWConversionDoneCH1.TabIndex = 264
        lblSWConversionDoneCH1.Text = "Battery Temperature"
        lblSWConversionDoneCH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label274.AutoSize = True
        Label274.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label274.ForeColor = System.Drawing.Color.Maroon
        Label274.Location = New System.Drawing.Point(12, 129)
        Label274.Name = "Label274"
        Label274.Size = New System.Drawing.Size(83, 13)
        Label274.TabIndex = 274
        Label274.Text = "Input Voltage"
        Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel365.Controls.Add(Me.ShapeContainer344)
        Panel365.Location = New System.Drawing.Point(159, 51)
        Panel365.Name = "Panel365"
        Panel365.Size = New System.Drawing.Size(31, 14)
        Panel365.TabIndex = 263
        ShapeContainer344.Location = New System.Drawing.Point(0, 0)
        ShapeContainer344.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer344.Name = "ShapeContainer344"
        ShapeContainer344.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH2})
        ShapeContainer344.Size = New System.Drawing.Size(31, 14)
        ShapeContainer344.TabIndex = 0
        ShapeContainer344.TabStop = False
        Panel360.Controls.Add(Me.ShapeContainer339)
        Panel360.Location = New System.Drawing.Point(159, 115)
        Panel360.Name = "Panel360"
        Panel360.Size = New System.Drawing.Size(31, 14)
        Panel360.TabIndex = 273
        ShapeContainer339.Location = New System.Drawing.Point(0, 0)
        ShapeContainer339.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer339.Name = "ShapeContainer339"
        ShapeContainer339.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH6})
        ShapeContainer339.Size = New System.Drawing.Size(31, 14)
        ShapeContainer339.TabIndex = 0
        ShapeContainer339.TabStop = False
        Panel359.Controls.Add(Me.ShapeContainer338)
        Panel359.Location = New System.Drawing.Point(159, 131)
        Panel359.Name = "Panel359"
        Panel359.Size = New System.Drawing.Size(31, 14)
        Panel359.TabIndex = 275
        ShapeContainer338.Location = New System.Drawing.Point(0, 0)
        ShapeContainer338.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer338.Name = "ShapeContainer338"
        ShapeContainer338.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH7})
        ShapeContainer338.Size = New System.Drawing.Size(31, 14)
        ShapeContainer338.TabIndex = 0
        ShapeContainer338.TabStop = False
        Panel2.Controls.Add(Me.ShapeContainer1)
        Panel2.Location = New System.Drawing.Point(432, 42)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(31, 14)
        Panel2.TabIndex = 277
        ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer1.Name = "ShapeContainer1"
        ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH8})
        ShapeContainer1.Size = New System.Drawing.Size(31, 14)
        ShapeContainer1.TabIndex = 0
        ShapeContainer1.TabStop = False
        Label280.AutoSize = True
        Label280.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label280.ForeColor = System.Drawing.Color.Maroon
        Label280.Location = New System.Drawing.Point(12, 50)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(109, 13)
        Label280.TabIndex = 262
        Label280.Text = "Skin Temperature"
        Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label273.AutoSize = True
        Label273.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label273.ForeColor = System.Drawing.Color.Maroon
        Label273.Location = New System.Drawing.Point(339, 42)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(80, 13)
        Label273.TabIndex = 276
        Label273.Text = "OTG Current"
        Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label275.AutoSize = True
        Label275.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label275.ForeColor = System.Drawing.Color.Maroon
        Label275.Location = New System.Drawing.Point(12, 113)
        Label275.Name = "Label275"
        Label275.Size = New System.Drawing.Size(85, 13)
        Label275.TabIndex = 272
        Label275.Text = "Input Current"
        Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel361.Controls.Add(Me.ShapeContainer340)
        Panel361.Location = New System.Drawing.Point(159, 99)
        Panel361.Name = "Panel361"
        Panel361.Size = New System.Drawing.Size(31, 14)
        Panel361.TabIndex = 271
        ShapeContainer340.Location = New System.Drawing.Point(0, 0)
        ShapeContainer340.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer340.Name = "ShapeContainer340"
        ShapeContainer340.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH5})
        ShapeContainer340.Size = New System.Drawing.Size(31, 14)
        ShapeContainer340.TabIndex = 0
        ShapeContainer340.TabStop = False
        Panel363.Controls.Add(Me.ShapeContainer342)
        Panel363.Location = New System.Drawing.Point(159, 67)
        Panel363.Name = "Panel363"
        Panel363.Size = New System.Drawing.Size(31, 14)
        Panel363.TabIndex = 267
        ShapeContainer342.Location = New System.Drawing.Point(0, 0)
        ShapeContainer342.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer342.Name = "ShapeContainer342"
        ShapeContainer342.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH3})
        ShapeContainer342.Size = New System.Drawing.Size(31, 14)
        ShapeContainer342.TabIndex = 0
        ShapeContainer342.TabStop = False
        Label276.AutoSize = True
        Label276.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label276.ForeColor = System.Drawing.Color.Maroon
        Label276.Location = New System.Drawing.Point(12, 98)
        Label276.Name = "Label276"
        Label276.Size = New System.Drawing.Size(95, 13)
        Label276.TabIndex = 270
        Label276.Text = "Battery Voltage"
        Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label278.AutoSize = True
        Label278.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label278.ForeColor = System.Drawing.Color.Maroon
        Label278.Location = New System.Drawing.Point(12, 66)
        Label278.Name = "Label278"
        Label278.Size = New System.Drawing.Size(103, 13)
        Label278.TabIndex = 266
        Label278.Text = "Die Temperature"
        Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel362.Controls.Add(Me.ShapeContainer341)
        Panel362.Location = New System.Drawing.Point(159, 83)
        Panel362.Name = "Panel362"
        Panel362.Size = New System.Drawing.Size(31, 14)
        Panel362.TabIndex = 269
        ShapeContainer341.Location = New System.Drawing.Point(0, 0)
        ShapeContainer341.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer341.Name = "ShapeContainer341"
        ShapeContainer341.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWConversionDoneCH4})
        ShapeContainer341.Size = New System.Drawing.Size(31, 14)
        ShapeContainer341.TabIndex = 0
        ShapeContainer341.TabStop = False
        Label277.AutoSize = True
        Label277.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label277.ForeColor = System.Drawing.Color.Maroon
        Label277.Location = New System.Drawing.Point(12, 82)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(97, 13)
        Label277.TabIndex = 268
        Label277.Text = "Battery Current"
        Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.Maroon
        Label32.Location = New System.Drawing.Point(271, 160)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(93, 13)
        Label32.TabIndex = 280
        Label32.Text = "EOC Real Time"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel5.Controls.Add(Me.ShapeContainer4)
        Panel5.Location = New System.Drawing.Point(386, 143)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(31, 14)
        Panel5.TabIndex = 279
        ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer4.Name = "ShapeContainer4"
        ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlMBGError})
        ShapeContainer4.Size = New System.Drawing.Size(31, 14)
        ShapeContainer4.TabIndex = 0
        ShapeContainer4.TabStop = False
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.Maroon
        Label33.Location = New System.Drawing.Point(298, 143)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(66, 13)
        Label33.TabIndex = 278
        Label33.Text = "MBG Error"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel4.Controls.Add(Me.ShapeContainer3)
        Panel4.Location = New System.Drawing.Point(386, 158)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(31, 14)
        Panel4.TabIndex = 281
        ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer3.Name = "ShapeContainer3"
        ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEOCRT})
        ShapeContainer3.Size = New System.Drawing.Size(31, 14)
        ShapeContainer3.TabIndex = 0
        ShapeContainer3.TabStop = False
        Panel3.Controls.Add(Me.ShapeContainer2)
        Panel3.Location = New System.Drawing.Point(386, 174)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(31, 14)
        Panel3.TabIndex = 283
        ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer2.Name = "ShapeContainer2"
        ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEOCLatched})
        ShapeContainer2.Size = New System.Drawing.Size(31, 14)
        ShapeContainer2.TabIndex = 0
        ShapeContainer2.TabStop = False
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Maroon
        Label31.Location = New System.Drawing.Point(284, 175)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(80, 13)
        Label31.TabIndex = 282
        Label31.Text = "EOC Latched"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        cmdReadADC.Location = New System.Drawing.Point(650, 486)
        cmdReadADC.Name = "cmdReadADC"
        cmdReadADC.Size = New System.Drawing.Size(128, 29)
        cmdReadADC.TabIndex = 232
        cmdReadADC.Text = "Read ADC Values"
        cmdReadADC.UseVisualStyleBackColor = True
        TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        TableLayoutPanel1.ColumnCount = 7
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.55263!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.1579!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.63158!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.54856!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.15486!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.8552!))
        TableLayoutPanel1.Controls.Add(Me.Label8, 0, 0)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel14, 5, 1)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel13, 4, 1)
        TableLayoutPanel1.Controls.Add(Me.Label30, 6, 0)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 1, 1)
        TableLayoutPanel1.Controls.Add(Me.Label25, 1, 0)
        TableLayoutPanel1.Controls.Add(Me.Label26, 2, 0)
        TableLayoutPanel1.Controls.Add(Me.Label27, 3, 0)
        TableLayoutPanel1.Controls.Add(Me.Label28, 4, 0)
        TableLayoutPanel1.Controls.Add(Me.Label29, 5, 0)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel12, 6, 1)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel10, 2, 1)
        TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel11, 3, 1)
        TableLayoutPanel1.Location = New System.Drawing.Point(16, 201)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 2
        TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel1.Size = New System.Drawing.Size(762, 261)
        TableLayoutPanel1.TabIndex = 192
        Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(63, 10)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(54, 13)
        Label8.TabIndex = 232
        Label8.Text = "Channel"
        TableLayoutPanel14.Anchor = System.Windows.Forms.AnchorStyles.None
        TableLayoutPanel14.ColumnCount = 1
        TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH7, 0, 6)
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH6, 0, 5)
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH5, 0, 4)
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH4, 0, 3)
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH3, 0, 2)
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH2, 0, 1)
        TableLayoutPanel14.Controls.Add(Me.chkUseAntialiasFilterCH1, 0, 0)
        TableLayoutPanel14.Location = New System.Drawing.Point(588, 37)
        TableLayoutPanel14.Name = "TableLayoutPanel14"
        TableLayoutPanel14.RowCount = 7
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel14.Size = New System.Drawing.Size(25, 219)
        TableLayoutPanel14.TabIndex = 193
        TableLayoutPanel13.Anchor = System.Windows.Forms.AnchorStyles.None
        TableLayoutPanel13.ColumnCount = 1
        TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH7, 0, 6)
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH6, 0, 5)
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH5, 0, 4)
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH4, 0, 3)
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH3, 0, 2)
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH2, 0, 1)
        TableLayoutPanel13.Controls.Add(Me.chkUseInputBufferCH1, 0, 0)
        TableLayoutPanel13.Location = New System.Drawing.Point(501, 37)
        TableLayoutPanel13.Name = "TableLayoutPanel13"
        TableLayoutPanel13.RowCount = 7
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel13.Size = New System.Drawing.Size(25, 219)
        TableLayoutPanel13.TabIndex = 193
        Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(668, 10)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(68, 13)
        Label30.TabIndex = 193
        Label30.Text = "ADC Value"
        TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.None
        TableLayoutPanel2.ColumnCount = 1
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel2.Controls.Add(Me.Label18, 0, 6)
        TableLayoutPanel2.Controls.Add(Me.Label19, 0, 0)
        TableLayoutPanel2.Controls.Add(Me.Label20, 0, 4)
        TableLayoutPanel2.Controls.Add(Me.Label21, 0, 5)
        TableLayoutPanel2.Controls.Add(Me.Label22, 0, 1)
        TableLayoutPanel2.Controls.Add(Me.Label23, 0, 2)
        TableLayoutPanel2.Controls.Add(Me.Label24, 0, 3)
        TableLayoutPanel2.Location = New System.Drawing.Point(6, 37)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 7
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        TableLayoutPanel2.Size = New System.Drawing.Size(168, 219)
        TableLayoutPanel2.TabIndex = 0
        Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(6, 15)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(80, 13)
        Label16.TabIndex = 6
        Label16.Text = "OTG Current"
        Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(3, 196)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(83, 13)
        Label18.TabIndex = 8
        Label18.Text = "Input Voltage"
        Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(3, 9)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(126, 13)
        Label19.TabIndex = 2
        Label19.Text = "Battery Temperature"
        Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(3, 133)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(95, 13)
        Label20.TabIndex = 7
        Label20.Text = "Battery Voltage"
        Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(3, 164)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(85, 13)
        Label21.TabIndex = 5
        Label21.Text = "Input Current"
        Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(3, 40)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(109, 13)
        Label22.TabIndex = 3
        Label22.Text = "Skin Temperature"
        Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(3, 71)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(103, 13)
        Label23.TabIndex = 1
        Label23.Text = "Die Temperature"
        Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(3, 102)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(97, 13)
        Label24.TabIndex = 4
        Label24.Text = "Battery Current"
        TableLayoutPanel9.Anchor = System.Windows.Forms.AnchorStyles.None
        TableLayoutPanel9.ColumnCount = 1
        TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH7, 0, 6)
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH6, 0, 5)
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH5, 0, 4)
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH4, 0, 3)
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH3, 0, 2)
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH2, 0, 1)
        TableLayoutPanel9.Controls.Add(Me.chkConversionReqCH1, 0, 0)
        TableLayoutPanel9.Location = New System.Drawing.Point(216, 37)
        TableLayoutPanel9.Name = "TableLayoutPanel9"
        TableLayoutPanel9.RowCount = 7
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel9.Size = New System.Drawing.Size(25, 219)
        TableLayoutPanel9.TabIndex = 1
        Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(189, 4)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(80, 26)
        Label25.TabIndex = 3
        Label25.Text = "Request SW Conversion"
        Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(300, 4)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(53, 26)
        Label26.TabIndex = 4
        Label26.Text = "Set HW Trigger"
        Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(382, 2)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(80, 30)
        Label27.TabIndex = 5
        Label27.Text = "Enable Long HW Settling Delay "
        Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(481, 4)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(66, 26)
        Label28.TabIndex = 6
        Label28.Text = "Use Input Buffer"
        Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(567, 4)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(66, 26)
        Label29.TabIndex = 10
        Label29.Text = "Use Anti Alias Filter"
        TableLayoutPanel12.Anchor = System.Windows.Forms.AnchorStyles.None
        TableLayoutPanel12.ColumnCount = 1
        TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel12.Controls.Add(Me.dudADCCh7, 0, 6)
        TableLayoutPanel12.Controls.Add(Me.dudADCCh6, 0, 5)
        TableLayoutPanel12.Controls.Add(Me.dudADCCh5, 0, 4)
        TableLayoutPanel12.Controls.Add(Me.dudADCCh4, 0, 3)
        TableLayoutPanel12.Controls.Add(Me.dudADCCh3, 0, 2)
        TableLayoutPanel12.Controls.Add(Me.dudADCCh2, 0, 1)
        TableLayoutPanel12.Controls.Add(Me.dudADCCh1, 0, 0)
    End Sub

End Class
