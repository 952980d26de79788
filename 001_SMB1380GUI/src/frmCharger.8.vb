' Declares, as part of the partial frmCharger form class, the controls for a group of charger
' settings: standard Windows Forms labels, buttons, tab pages, a tab control, a group box and
' plain panels, alongside BadgerControls combo boxes, panels, radio buttons and check boxes.
' Option buttons come in numbered families that share a name stem with a panel, such as
' optWiPwrIRQTimer0 through optWiPwrIRQTimer7 with pnlWiPwrIRQTimer, or optChgOKControl0 and
' optChgOKControl1 with pnlChgOKControl. Every field is declared WithEvents, so any method in the
' class whose Handles clause names one of them is attached when a control is assigned to that
' field and detached when the field is reassigned or set to Nothing. Each field holds Nothing
' until a control is assigned to it, so code that reads or changes these controls must run after
' they are created. Friend access lets other code in the same assembly reach these controls
' directly.
Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblZINICLLV As System.Windows.Forms.Label
    Friend WithEvents cboZINICLLV As SMB1380GUI.BadgerControls.BadgerComboBox
    Friend WithEvents lblZINICLPT As System.Windows.Forms.Label
    Friend WithEvents cboZINICLPT As SMB1380GUI.BadgerControls.BadgerComboBox
    Friend WithEvents pnlDIV2DGSEL As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optDIV2DGSEL3 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optDIV2DGSEL2 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optDIV2DGSEL0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents optDIV2DGSEL1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents tabWiPwr As System.Windows.Forms.TabPage
    Friend WithEvents pnlWiPwrIRQTimer As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optWiPwrIRQTimer4 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optWiPwrIRQTimer7 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optWiPwrIRQTimer6 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optWiPwrIRQTimer5 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optWiPwrIRQTimer0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optWiPwrIRQTimer3 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents optWiPwrIRQTimer2 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optWiPwrIRQTimer1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents chkWiPwrBuckHoldOffModeEnabled As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents pnlChgOKControl As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optChgOKControl0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents optChgOKControl1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents chkWiPwrResetEnabled As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents pnlDCINWiPwrIRQSelect As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optDCINWiPwrIRQSelect0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents optDCINWiPwrIRQSelect1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents chkAICLEnableControl As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents pnlZINICLEnable As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optZINICLEnable0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents optZINICLEnable1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkTBIT_IMP_EN As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents chkOV_OPTION_TBIT As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents chkTLIM_DIS_TBIT As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents chkDCRerunEnabled As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents chkUSBRerunEnabled As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents chkChgOptionPinTrim As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents tcEnggConfig As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents optDCIN59AICLThreshold2 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents optDCIN59AICLThreshold3 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents pnlFloatingChargerICL As SMB1380GUI.BadgerControls.BadgerPanel
    Friend WithEvents optFloatingChargerICL0 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents optFloatingChargerICL1 As SMB1380GUI.BadgerControls.BadgerRadioButton
    Friend WithEvents pnlWiPwrICL As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmdReadStatus As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents cmdClearAllIRQs As System.Windows.Forms.Button
    Friend WithEvents cmdSelectAllIRQs As System.Windows.Forms.Button
    Friend WithEvents cmdClearIRQs As System.Windows.Forms.Button
    Friend WithEvents cmdEnableIRQActiveLow As System.Windows.Forms.Button
    Friend WithEvents cmdEnableIRQActiveHigh As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tpEngConfigV2 As System.Windows.Forms.TabPage
    Friend WithEvents chkUVLODependentOnCHGOK As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents chkCommandClearShutdownLatch As SMB1380GUI.BadgerControls.BadgerCheckBox
    Friend WithEvents Panel291 As System.Windows.Forms.Panel
End Class
