Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Me.pnlAPSDStart.SuspendLayout()
        Me.tabOTG.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.pnlPHYONSelect.SuspendLayout()
        Me.pnlUSBPHYONConfig.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.pnlOTGCurrentLimit.SuspendLayout()
        Me.pnlOTGBattUVLockout.SuspendLayout()
        Me.pnlOTGEnableSource.SuspendLayout()
        Me.pnlFloatingChargerICL.SuspendLayout()
        Me.pnlBoostRefVoltage.SuspendLayout()
        Me.pnlDCDTimeoutDelay.SuspendLayout()
        Me.pnlOCDISEL.SuspendLayout()
        Me.pnlSDPSuspend.SuspendLayout()
        Me.tabSysOperation.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.pnlSYSOKLDOFunctionEnabled.SuspendLayout()
        Me.pnlSysOptions.SuspendLayout()
        Me.pnlSysOKINOKPolarity.SuspendLayout()
        Me.pnlSYSOKDCINSelect.SuspendLayout()
        Me.tabWiPwr.SuspendLayout()
        Me.pnlZINICLEnable.SuspendLayout()
        Me.pnlDCINWiPwrIRQSelect.SuspendLayout()
        Me.pnlChgOKControl.SuspendLayout()
        Me.pnlWiPwrIRQTimer.SuspendLayout()
        Me.tabIRQ.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnlBiteWDTimer.SuspendLayout()
        Me.pnlBarkWDTimer.SuspendLayout()
        Me.pnlSnarlWDTimer.SuspendLayout()
        Me.tabTherm.SuspendLayout()
        Me.Panel291.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabEngConfig.SuspendLayout()
        Me.tcEnggConfig.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.pnlIntTemp.SuspendLayout()
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.SuspendLayout()
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.SuspendLayout()
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.SuspendLayout()
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.SuspendLayout()
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.SuspendLayout()
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlChgCurrentRampDown.SuspendLayout()
        Me.pnlBattMissingCompGF.SuspendLayout()
        Me.pnlAICLRerunDelay.SuspendLayout()
        Me.pnlChargeEnablePolarity.SuspendLayout()
        Me.pnlFactoryModeICL.SuspendLayout()
        Me.pnlAICLRerunTempTime.SuspendLayout()
        Me.pnlBatteryFETConfig.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.pnlOTST2_Limit.SuspendLayout()
        Me.pnlBATOCP_INT_TIMEOUT.SuspendLayout()
        Me.pnlBATOCPResetTimer.SuspendLayout()
        Me.pnlBatteryMissingTimerStart.SuspendLayout()
        Me.pnlCFG_SMISC_THERM_BMD.SuspendLayout()
        Me.pnlIncreaseRechgTimeout.SuspendLayout()
        Me.pnlCFG_SMISC_BATID_BMD.SuspendLayout()
        Me.pnlChargeCurrentSoftStart.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlICLSoftstartRate.SuspendLayout()
        Me.pnlICLSoftstopRate.SuspendLayout()
        Me.pnlVCONNSoftStartRate.SuspendLayout()
        Me.pnlCurvCorrTempAdj.SuspendLayout()
        Me.pnlDIV2DGSEL.SuspendLayout()
        Me.pnlVout.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.pnlRefreshCyclePeriod.SuspendLayout()
        Me.pnlFoldbackLevel.SuspendLayout()
        Me.pnlSysonFB.SuspendLayout()
        Me.pnlShortMinOffTime.SuspendLayout()
        Me.pnlShortMinOnTime.SuspendLayout()
        Me.pnlRefreshCycleLSON.SuspendLayout()
        Me.pnlSwitcherILIM.SuspendLayout()
        Me.pnlSysonIBIAS.SuspendLayout()
        Me.pnlFoldbackCount.SuspendLayout()
        Me.pnlCurrentSenseSlopeGain.SuspendLayout()
        Me.pnlBSTBW.SuspendLayout()
        Me.pnlOOBVTH.SuspendLayout()
        Me.pnlLoopBWBuckCtrlLoop.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.pnlBoostSetPointConcurrentOTG.SuspendLayout()
        Me.pnlBoostRefConcurrentOTG.SuspendLayout()
        Me.pnlIsenseGainOTG.SuspendLayout()
        Me.pnlPartSelect.SuspendLayout()
        Me.pnlReduceEAMPBW.SuspendLayout()
        Me.pnlBypassCapRCBW.SuspendLayout()
        Me.pnlBuckSoftStartTime.SuspendLayout()
        Me.pnlBostSoftStartTime.SuspendLayout()
        Me.pnlRisingEdgeDeadTime.SuspendLayout()
        Me.pnlFallingEdgeDeadTime.SuspendLayout()
        Me.tpEngConfigV2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlI2CSampleEdge.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel289.SuspendLayout()
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.SuspendLayout()
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.pnlLEDBlinkingDC.SuspendLayout()
        Me.pnlSTATType.SuspendLayout()
        Me.pnlLEDBlinkingPeriod.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.pnlTHERM2Selection.SuspendLayout()
        Me.pnlFullOnThreshold.SuspendLayout()
        Me.pnlHiccup.SuspendLayout()
        Me.pnlDFPCCTime.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.pnlFPFET.SuspendLayout()
        Me.pnlFullOnHyst.SuspendLayout()
        Me.pnlBuckVoltageRefFullOn.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.pnlSwitchRef.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pnlTaperLowDeglitchTimeout.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.pnlTaperTimer.SuspendLayout()
        Me.pnlHVDCPNonComp.SuspendLayout()
        Me.pnlTypeCDebTimeout.SuspendLayout()
        Me.pnlTimerStageChickenBit.SuspendLayout()
        Me.pnlHVDCPMaxPulseCountQC2P0.SuspendLayout()
        Me.pnlAllowPDTCCDB.SuspendLayout()
        Me.pnlTVBusDeb.SuspendLayout()
        Me.pnlDFPChicken.SuspendLayout()
        Me.pnlTypeCDFP.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.pnlBuckOCDG.SuspendLayout()
        Me.pnlUSBEnablePolarity.SuspendLayout()
        Me.pnlDCEnablePolarity.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.pnlDCINAICLStepTimer.SuspendLayout()
        Me.pnlDCINICGF.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.pnlEnableVCONN.SuspendLayout()
        Me.pnlUFPExit.SuspendLayout()
        Me.pnlICLOverrideAfterAPSD.SuspendLayout()
        Me.pnlUSBINStepTiming.SuspendLayout()
        Me.pnlBCICLConfig.SuspendLayout()
        Me.pnlUSBINInputCollapseGF.SuspendLayout()
        Me.tabStatus.SuspendLayout()
        Me.tabInt_Status.SuspendLayout()
        Me.tabInterrupts1.SuspendLayout()
        Me.tlpIRQs.SuspendLayout()
        Me.Panel463.SuspendLayout()
        Me.Panel462.SuspendLayout()
        Me.Panel357.SuspendLayout()
        Me.Panel356.SuspendLayout()
        Me.Panel355.SuspendLayout()
        Me.Panel354.SuspendLayout()
        Me.Panel106.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel298.SuspendLayout()
        Me.Panel297.SuspendLayout()
        Me.Panel299.SuspendLayout()
        Me.Panel293.SuspendLayout()
        Me.Panel292.SuspendLayout()
        Me.Panel301.SuspendLayout()
        Me.Panel296.SuspendLayout()
        Me.Panel107.SuspendLayout()
        Me.Panel100.SuspendLayout()
        Me.Panel110.SuspendLayout()
        Me.Panel99.SuspendLayout()
        Me.Panel111.SuspendLayout()
        Me.Panel113.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel101.SuspendLayout()
        Me.Panel112.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.Panel102.SuspendLayout()
        Me.Panel114.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel93.SuspendLayout()
        Me.Panel104.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.Panel94.SuspendLayout()
        Me.Panel83.SuspendLayout()
        Me.Panel95.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel96.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel97.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.Panel98.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel89.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel294.SuspendLayout()
        Me.Panel103.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel338.SuspendLayout()
        Me.Panel339.SuspendLayout()
        Me.Panel340.SuspendLayout()
        Me.Panel341.SuspendLayout()
        Me.Panel342.SuspendLayout()
        Me.Panel343.SuspendLayout()
        Me.Panel344.SuspendLayout()
        Me.Panel345.SuspendLayout()
        Me.Panel330.SuspendLayout()
        Me.Panel331.SuspendLayout()
        Me.Panel332.SuspendLayout()
        Me.Panel333.SuspendLayout()
        Me.Panel334.SuspendLayout()
        Me.Panel335.SuspendLayout()
        Me.Panel336.SuspendLayout()
        Me.Panel337.SuspendLayout()
        Me.pnltaperregion.SuspendLayout()
        Me.Panel324.SuspendLayout()
        Me.Panel325.SuspendLayout()
        Me.Panel326.SuspendLayout()
        Me.Panel327.SuspendLayout()
        Me.Panel328.SuspendLayout()
        Me.Panel329.SuspendLayout()
        Me.Panel316.SuspendLayout()
        Me.Panel317.SuspendLayout()
        Me.Panel318.SuspendLayout()
        Me.Panel303.SuspendLayout()
        Me.Panel319.SuspendLayout()
        Me.Panel320.SuspendLayout()
        Me.Panel321.SuspendLayout()
        Me.Panel322.SuspendLayout()
        Me.pnlStatus1.SuspendLayout()
        Me.Panel315.SuspendLayout()
        Me.Panel314.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel461.SuspendLayout()
        Me.Panel458.SuspendLayout()
        Me.Panel459.SuspendLayout()
        Me.Panel460.SuspendLayout()
        Me.Panel442.SuspendLayout()
        Me.Panel443.SuspendLayout()
        Me.Panel444.SuspendLayout()
        Me.Panel445.SuspendLayout()
        Me.Panel446.SuspendLayout()
        Me.Panel447.SuspendLayout()
        Me.Panel448.SuspendLayout()
        Me.Panel449.SuspendLayout()
        Me.Panel450.SuspendLayout()
        Me.Panel451.SuspendLayout()
        Me.Panel452.SuspendLayout()
        Me.Panel453.SuspendLayout()
        Me.Panel454.SuspendLayout()
        Me.Panel455.SuspendLayout()
        Me.Panel456.SuspendLayout()
        Me.Panel457.SuspendLayout()
        Me.Panel399.SuspendLayout()
        Me.Panel400.SuspendLayout()
        Me.Panel401.SuspendLayout()
        Me.Panel402.SuspendLayout()
        Me.Panel430.SuspendLayout()
        Me.Panel431.SuspendLayout()
        Me.Panel432.SuspendLayout()
        Me.Panel433.SuspendLayout()
        Me.Panel434.SuspendLayout()
        Me.Panel435.SuspendLayout()
        Me.Panel436.SuspendLayout()
        Me.Panel437.SuspendLayout()
        Me.Panel438.SuspendLayout()
        Me.Panel439.SuspendLayout()
        Me.Panel440.SuspendLayout()
        Me.Panel441.SuspendLayout()
        Me.Panel353.SuspendLayout()
        Me.Panel351.SuspendLayout()
        Me.Panel352.SuspendLayout()
        Me.Panel349.SuspendLayout()
        Me.Panel350.SuspendLayout()
        Me.Panel347.SuspendLayout()
        Me.Panel348.SuspendLayout()
        Me.Panel323.SuspendLayout()
        Me.Panel346.SuspendLayout()
        Me.Panel300.SuspendLayout()
        Me.Panel309.SuspendLayout()
        Me.Panel290.SuspendLayout()
        Me.Panel295.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel422.SuspendLayout()
        Me.Panel423.SuspendLayout()
        Me.Panel424.SuspendLayout()
        Me.Panel425.SuspendLayout()
        Me.Panel426.SuspendLayout()
        Me.Panel427.SuspendLayout()
        Me.Panel428.SuspendLayout()
        Me.Panel429.SuspendLayout()
        Me.Panel414.SuspendLayout()
        Me.Panel415.SuspendLayout()
        Me.Panel416.SuspendLayout()
        Me.Panel417.SuspendLayout()
        Me.Panel418.SuspendLayout()
        Me.Panel419.SuspendLayout()
        Me.Panel420.SuspendLayout()
        Me.Panel421.SuspendLayout()
        Me.Panel406.SuspendLayout()
        Me.Panel407.SuspendLayout()
        Me.Panel408.SuspendLayout()
        Me.Panel409.SuspendLayout()
        Me.Panel410.SuspendLayout()
        Me.Panel411.SuspendLayout()
        Me.Panel412.SuspendLayout()
        Me.Panel413.SuspendLayout()
        Me.Panel403.SuspendLayout()
        Me.Panel404.SuspendLayout()
        Me.Panel405.SuspendLayout()
        Me.Panel390.SuspendLayout()
        Me.Panel391.SuspendLayout()
        Me.Panel392.SuspendLayout()
        Me.Panel393.SuspendLayout()
        Me.Panel394.SuspendLayout()
        Me.Panel395.SuspendLayout()
        Me.Panel397.SuspendLayout()
        Me.Panel382.SuspendLayout()
        Me.Panel383.SuspendLayout()
        Me.Panel384.SuspendLayout()
        Me.Panel385.SuspendLayout()
        Me.Panel386.SuspendLayout()
        Me.Panel387.SuspendLayout()
        Me.Panel388.SuspendLayout()
        Me.Panel389.SuspendLayout()
        Me.Panel374.SuspendLayout()
        Me.Panel375.SuspendLayout()
        Me.Panel376.SuspendLayout()
        Me.Panel377.SuspendLayout()
        Me.Panel378.SuspendLayout()
        Me.Panel379.SuspendLayout()
        Me.Panel380.SuspendLayout()
        Me.Panel381.SuspendLayout()
        Me.Panel366.SuspendLayout()
        Me.Panel367.SuspendLayout()
        Me.Panel368.SuspendLayout()
        Me.Panel369.SuspendLayout()
        Me.Panel370.SuspendLayout()
        Me.Panel371.SuspendLayout()
        Me.Panel372.SuspendLayout()
        Me.Panel358.SuspendLayout()
        Me.Panel359.SuspendLayout()
        Me.Panel360.SuspendLayout()
        Me.Panel361.SuspendLayout()
        Me.Panel362.SuspendLayout()
        Me.Panel363.SuspendLayout()
        Me.Panel364.SuspendLayout()
        Me.Panel365.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.tabTrim.SuspendLayout()
        Me.grpTestModes.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.tabCommands.SuspendLayout()
        Me.grpCommand.SuspendLayout()
        Me.pnlCommand5.SuspendLayout()
        CType(Me.txtSoCLSB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCommand4.SuspendLayout()
        Me.pnlCommand3.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.pnlCommand2.SuspendLayout()
        Me.pnlCommandICL.SuspendLayout()
        Me.pnlCommand1.SuspendLayout()
        Me.tabI2C.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbtnOpenFile, Me.tbtnSaveFile, Me.tbtnDump, Me.tbtnCompareFiles, Me.tbtnPrint, Me.ToolStripSeparator3, Me.tbtnQuit, Me.ToolStripSeparator1, Me.lblTitle, Me.lblLogo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1048, 39)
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
        '
        'tbtnDump
        '
        Me.tbtnDump.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnDump.Image = My.Resources.Resources.xml
        Me.tbtnDump.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnDump.Name = "tbtnDump"
        Me.tbtnDump.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnDump.Size = New System.Drawing.Size(47, 36)
        Me.tbtnDump.Text = "Dump Registers"
        '
        'tbtnCompareFiles
        '
        Me.tbtnCompareFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbtnCompareFiles.Image = My.Resources.Resources.Folder_Open
        Me.tbtnCompareFiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbtnCompareFiles.Name = "tbtnCompareFiles"
        Me.tbtnCompareFiles.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.tbtnCompareFiles.Size = New System.Drawing.Size(47, 36)
        Me.tbtnCompareFiles.Text = "Load Dump File"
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
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(237, 22)
        Me.ToolStripMenuItem2.Text = "Print To File"
        '
        'PrintToFileSummitUseOnlyToolStripMenuItem
        '
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Name = "PrintToFileSummitUseOnlyToolStripMenuItem"
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Text = "Print To File (Internal Use Only)"
        Me.PrintToFileSummitUseOnlyToolStripMenuItem.Visible = False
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
        Me.lblTitle.Size = New System.Drawing.Size(504, 36)
        Me.lblTitle.Tag = "http://docs.example/SMB1380"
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
        Me.lblLogo.Size = New System.Drawing.Size(220, 36)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblDongleStatus, Me.lblPartStatus, Me.lblCSIR, Me.lblChecksum, Me.lblHover, Me.ToolStripProgressBar1, Me.lnkWebsite})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 642)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(1048, 22)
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
        Me.lblDongleStatus.Size = New System.Drawing.Size(190, 17)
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
        'lblCSIR
        '
        Me.lblCSIR.ForeColor = System.Drawing.Color.Green
        Me.lblCSIR.Name = "lblCSIR"
        Me.lblCSIR.Padding = New System.Windows.Forms.Padding(50, 0, 0, 0)
        Me.lblCSIR.Size = New System.Drawing.Size(96, 17)
        Me.lblCSIR.Text = "CSIR: "
        '
        'lblChecksum
        '
        Me.lblChecksum.ForeColor = System.Drawing.Color.Maroon
        Me.lblChecksum.Name = "lblChecksum"
        Me.lblChecksum.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblChecksum.Size = New System.Drawing.Size(114, 17)
        Me.lblChecksum.Text = "Checksum: YYYY"
        '
        'lblHover
        '
        Me.lblHover.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblHover.ForeColor = System.Drawing.Color.Maroon
        Me.lblHover.Name = "lblHover"
        Me.lblHover.Padding = New System.Windows.Forms.Padding(50, 0, 50, 0)
        Me.lblHover.Size = New System.Drawing.Size(424, 17)
        Me.lblHover.Spring = True
        Me.lblHover.Text = "Register Bit"
        Me.lblHover.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.MarqueeAnimationSpeed = 200
        Me.ToolStripProgressBar1.Maximum = 255
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(300, 16)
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
        Me.fraConfigRegs.Controls.Add(Me.cmdWriteRegistersSeq)
        Me.fraConfigRegs.Controls.Add(Me.cmdReadRegistersSeq)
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
        'cmdWriteRegistersSeq
        '
        Me.cmdWriteRegistersSeq.ForeColor = System.Drawing.Color.Maroon
        Me.cmdWriteRegistersSeq.Location = New System.Drawing.Point(110, 71)
        Me.cmdWriteRegistersSeq.Name = "cmdWriteRegistersSeq"
        Me.cmdWriteRegistersSeq.Size = New System.Drawing.Size(86, 24)
        Me.cmdWriteRegistersSeq.TabIndex = 67
        Me.cmdWriteRegistersSeq.Text = "Write Seq"
        Me.ToolTip1.SetToolTip(Me.cmdWriteRegistersSeq, "Read the configurations registers")
        Me.cmdWriteRegistersSeq.UseVisualStyleBackColor = True
        Me.cmdWriteRegistersSeq.Visible = False
        '
        'cmdReadRegistersSeq
        '
        Me.cmdReadRegistersSeq.ForeColor = System.Drawing.Color.Maroon
        Me.cmdReadRegistersSeq.Location = New System.Drawing.Point(9, 71)
        Me.cmdReadRegistersSeq.Name = "cmdReadRegistersSeq"
        Me.cmdReadRegistersSeq.Size = New System.Drawing.Size(86, 24)
        Me.cmdReadRegistersSeq.TabIndex = 66
        Me.cmdReadRegistersSeq.Text = "Read Seq"
        Me.ToolTip1.SetToolTip(Me.cmdReadRegistersSeq, "Read the configurations registers")
        Me.cmdReadRegistersSeq.UseVisualStyleBackColor = True
        Me.cmdReadRegistersSeq.Visible = False
        '
        'llblIpCat
        '
        Me.llblIpCat.AutoSize = True
        Me.llblIpCat.Location = New System.Drawing.Point(150, 495)
        Me.llblIpCat.Name = "llblIpCat"
        Me.llblIpCat.Size = New System.Drawing.Size(42, 13)
        Me.llblIpCat.TabIndex = 65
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
        Me.cboRegisters.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRegisters.ForeColor = System.Drawing.Color.Maroon
        Me.cboRegisters.FormattingEnabled = True
        Me.cboRegisters.Location = New System.Drawing.Point(9, 467)
        Me.cboRegisters.Name = "cboRegisters"
        Me.cboRegisters.Size = New System.Drawing.Size(187, 20)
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
        Me.grdRegisters.Location = New System.Drawing.Point(9, 81)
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
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Location = New System.Drawing.Point(429, 3)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(344, 224)
        Me.Chart1.TabIndex = 220
        Me.Chart1.Text = "Chart2"
        Me.ToolTip1.SetToolTip(Me.Chart1, "Double click to enlarge")
        '
        'cmdReadStatus
        '
        Me.cmdReadStatus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReadStatus.ForeColor = System.Drawing.Color.Maroon
        Me.cmdReadStatus.Location = New System.Drawing.Point(673, 479)
        Me.cmdReadStatus.Name = "cmdReadStatus"
        Me.cmdReadStatus.Size = New System.Drawing.Size(103, 24)
        Me.cmdReadStatus.TabIndex = 176
        Me.cmdReadStatus.Text = "Read Status"
        Me.ToolTip1.SetToolTip(Me.cmdReadStatus, "Read the configurations registers")
        Me.cmdReadStatus.UseVisualStyleBackColor = True
        '
        'cmdReadStatusSeq
        '
        Me.cmdReadStatusSeq.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReadStatusSeq.ForeColor = System.Drawing.Color.Maroon
        Me.cmdReadStatusSeq.Location = New System.Drawing.Point(500, 479)
        Me.cmdReadStatusSeq.Name = "cmdReadStatusSeq"
        Me.cmdReadStatusSeq.Size = New System.Drawing.Size(128, 24)
        Me.cmdReadStatusSeq.TabIndex = 186
        Me.cmdReadStatusSeq.Text = "Read Status Seq"
        Me.ToolTip1.SetToolTip(Me.cmdReadStatusSeq, "Read the configurations registers")
        Me.cmdReadStatusSeq.UseVisualStyleBackColor = True
        Me.cmdReadStatusSeq.Visible = False
        '
        'cmdINOV_On
        '
        Me.cmdINOV_On.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdINOV_On.ForeColor = System.Drawing.Color.Maroon
        Me.cmdINOV_On.Location = New System.Drawing.Point(373, 470)
        Me.cmdINOV_On.Name = "cmdINOV_On"
        Me.cmdINOV_On.Size = New System.Drawing.Size(65, 24)
        Me.cmdINOV_On.TabIndex = 237
        Me.cmdINOV_On.Text = "INOV On"
        Me.ToolTip1.SetToolTip(Me.cmdINOV_On, "Enable hardware autonomous INOV feature")
        Me.cmdINOV_On.UseVisualStyleBackColor = True
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabChargingParameters)
        Me.tabMain.Controls.Add(Me.tabChargingSettings)
        Me.tabMain.Controls.Add(Me.tabStep)
        Me.tabMain.Controls.Add(Me.tabInputControl)
        Me.tabMain.Controls.Add(Me.tabTypeC)
        Me.tabMain.Controls.Add(Me.tabOTG)
        Me.tabMain.Controls.Add(Me.tabSysOperation)
        Me.tabMain.Controls.Add(Me.tabWiPwr)
        Me.tabMain.Controls.Add(Me.tabIRQ)
        Me.tabMain.Controls.Add(Me.tabTherm)
        Me.tabMain.Controls.Add(Me.tabEngConfig)
        Me.tabMain.Controls.Add(Me.tabStatus)
        Me.tabMain.Controls.Add(Me.tabTrim)
        Me.tabMain.Controls.Add(Me.tabCommands)
        Me.tabMain.Controls.Add(Me.tabI2C)
        Me.tabMain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMain.HotTrack = True
        Me.tabMain.ItemSize = New System.Drawing.Size(90, 20)
        Me.tabMain.Location = New System.Drawing.Point(15, 49)
        Me.tabMain.Margin = New System.Windows.Forms.Padding(4)
        Me.tabMain.Multiline = True
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Drawing.Point(10, 2)
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(796, 566)
        Me.tabMain.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabMain.TabIndex = 60
        '
        'tabChargingParameters
        '
        Me.tabChargingParameters.BackColor = System.Drawing.Color.White
        Me.tabChargingParameters.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tabChargingParameters.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabChargingParameters.Controls.Add(Me.Panel19)
        Me.tabChargingParameters.Controls.Add(Me.cboPreChargeCurrent)
        Me.tabChargingParameters.Controls.Add(Me.lblPreChargeCurrent)
        Me.tabChargingParameters.Controls.Add(Me.Chart1)
        Me.tabChargingParameters.Controls.Add(Me.pnlAFVC)
        Me.tabChargingParameters.Controls.Add(Me.pnlMinVSYS)
        Me.tabChargingParameters.Controls.Add(Me.Panel4)
        Me.tabChargingParameters.Controls.Add(Me.Label22)
        Me.tabChargingParameters.Controls.Add(Me.Panel7)
        Me.tabChargingParameters.Controls.Add(Me.txtVinChart)
        Me.tabChargingParameters.Controls.Add(Me.lblFloatVoltage)
        Me.tabChargingParameters.Controls.Add(Me.cboFloatVoltage)
        Me.tabChargingParameters.Controls.Add(Me.lblFastChargeCurrent)
        Me.tabChargingParameters.Controls.Add(Me.cboFastChargeCurrent)
        Me.tabChargingParameters.Controls.Add(Me.pnlPre2FastChargeTransition)
        Me.tabChargingParameters.Controls.Add(Me.pnlPre2FastThreshold)
        Me.tabChargingParameters.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabChargingParameters.Location = New System.Drawing.Point(4, 44)
        Me.tabChargingParameters.Name = "tabChargingParameters"
        Me.tabChargingParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.tabChargingParameters.Size = New System.Drawing.Size(788, 518)
        Me.tabChargingParameters.TabIndex = 0
        Me.tabChargingParameters.Text = "Charging Parameters"
        Me.tabChargingParameters.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label19)
        Me.Panel19.Controls.Add(Me.chkChargerInhibitEnabled)
        Me.Panel19.Controls.Add(Me.pnlInhibit)
        Me.Panel19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel19.Location = New System.Drawing.Point(428, 384)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel19.Size = New System.Drawing.Size(345, 126)
        Me.Panel19.TabIndex = 224
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightCyan
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(3, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(337, 24)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Charge Inhibit"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkChargerInhibitEnabled
        '
        Me.chkChargerInhibitEnabled.AutoSize = True
        Me.chkChargerInhibitEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChargerInhibitEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkChargerInhibitEnabled.HiddenInGUI = False
        Me.chkChargerInhibitEnabled.SettingIndex = 0
        Me.chkChargerInhibitEnabled.InversePolarity = False
        Me.chkChargerInhibitEnabled.Location = New System.Drawing.Point(13, 31)
        Me.chkChargerInhibitEnabled.Name = "chkChargerInhibitEnabled"
        Me.chkChargerInhibitEnabled.NumOfBits = CType(0, Byte)
        Me.chkChargerInhibitEnabled.PartFamilyList = Nothing
        Me.chkChargerInhibitEnabled.PartModule = Nothing
        Me.chkChargerInhibitEnabled.Register = CType(0, Long)
        Me.chkChargerInhibitEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkChargerInhibitEnabled.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkChargerInhibitEnabled.Size = New System.Drawing.Size(162, 17)
        Me.chkChargerInhibitEnabled.StartingBit = CType(0, Byte)
        Me.chkChargerInhibitEnabled.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkChargerInhibitEnabled.TabIndex = 209
        Me.chkChargerInhibitEnabled.Text = "Charger Inhibit Enabled"
        Me.chkChargerInhibitEnabled.UseVisualStyleBackColor = True
        '
        'pnlInhibit
        '
        Me.pnlInhibit.Controls.Add(Me.optInhibit0)
        Me.pnlInhibit.Controls.Add(Me.optInhibit3)
        Me.pnlInhibit.Controls.Add(Me.Label54)
        Me.pnlInhibit.Controls.Add(Me.optInhibit2)
        Me.pnlInhibit.Controls.Add(Me.optInhibit1)
        Me.pnlInhibit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlInhibit.HiddenInGUI = False
        Me.pnlInhibit.Location = New System.Drawing.Point(3, 50)
        Me.pnlInhibit.Name = "pnlInhibit"
        Me.pnlInhibit.NumOfBits = CType(0, Byte)
        Me.pnlInhibit.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlInhibit.PartFamilyList = Nothing
        Me.pnlInhibit.PartModule = Nothing
        Me.pnlInhibit.Register = CType(0, Long)
        Me.pnlInhibit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlInhibit.SettingIndex = 0
        Me.pnlInhibit.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlInhibit.Size = New System.Drawing.Size(336, 72)
        Me.pnlInhibit.StartingBit = CType(0, Byte)
        Me.pnlInhibit.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlInhibit.TabIndex = 208
        '
        'optInhibit0
        '
        Me.optInhibit0.AutoSize = True
        Me.optInhibit0.ForeColor = System.Drawing.Color.Blue
        Me.optInhibit0.HiddenInGUI = False
        Me.optInhibit0.SettingIndex = 0
        Me.optInhibit0.Location = New System.Drawing.Point(8, 28)
        Me.optInhibit0.Name = "optInhibit0"
        Me.optInhibit0.NumOfBits = CType(0, Byte)
        Me.optInhibit0.PartFamilyList = Nothing
        Me.optInhibit0.PartModule = Nothing
        Me.optInhibit0.Register = CType(0, Long)
        Me.optInhibit0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optInhibit0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optInhibit0.Size = New System.Drawing.Size(32, 17)
        Me.optInhibit0.StartingBit = CType(0, Byte)
        Me.optInhibit0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optInhibit0.TabIndex = 11
        Me.optInhibit0.TabStop = True
        Me.optInhibit0.Tag = "100"
        Me.optInhibit0.Text = "0"
        Me.optInhibit0.UseVisualStyleBackColor = True
        '
        'optInhibit3
        '
        Me.optInhibit3.AutoSize = True
        Me.optInhibit3.ForeColor = System.Drawing.Color.Blue
        Me.optInhibit3.HiddenInGUI = False
        Me.optInhibit3.SettingIndex = 0
        Me.optInhibit3.Location = New System.Drawing.Point(176, 49)
        Me.optInhibit3.Name = "optInhibit3"
        Me.optInhibit3.NumOfBits = CType(0, Byte)
        Me.optInhibit3.PartFamilyList = Nothing
        Me.optInhibit3.PartModule = Nothing
        Me.optInhibit3.Register = CType(0, Long)
        Me.optInhibit3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optInhibit3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optInhibit3.Size = New System.Drawing.Size(32, 17)
        Me.optInhibit3.StartingBit = CType(0, Byte)
        Me.optInhibit3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optInhibit3.TabIndex = 2
        Me.optInhibit3.TabStop = True
        Me.optInhibit3.Tag = "400"
        Me.optInhibit3.Text = "3"
        Me.optInhibit3.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.LightCyan
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(3, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(330, 24)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "Charge Inhibit Level"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
