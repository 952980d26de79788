Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    ' Laid out first: Mono's collector may miss a young string stored near the end of this large form.
    Private strChecksum As String

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbtnOpenFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbtnSaveFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbtnDump As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabChargingParameters As System.Windows.Forms.TabPage
    Friend WithEvents pnlAFVC As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optAFVC4 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optAFVC7 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optAFVC6 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optAFVC5 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents chkTaperModeDisablesAFVC As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents optAFVC0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optAFVC3 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents optAFVC2 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optAFVC1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents chkCurrentTerminationEnabled As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pnlTerminationCurrent As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optTerminationCurrent4 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optTerminationCurrent7 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optTerminationCurrent6 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optTerminationCurrent5 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optTerminationCurrent0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optTerminationCurrent3 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents optTerminationCurrent2 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optTerminationCurrent1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents chkAutoRechargeEnabled As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents pnlRechargeThreshold As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optRechargeThreshold0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents optRechargeThreshold1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents txtVinChart As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFloatVoltage As System.Windows.Forms.Label
    Friend WithEvents cboFloatVoltage As SMB1380GUI.BadgerControls.BadgerComboBox
    Friend WithEvents lblFastChargeCurrent As System.Windows.Forms.Label
    Friend WithEvents pnlInhibit As SMB1380GUI.BadgerControls.BadgerPanel
End Class
