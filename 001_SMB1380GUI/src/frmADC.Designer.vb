Partial Class frmADC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmADC))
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
        Me.tabTADCConfig = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdEnableTelemetry = New System.Windows.Forms.Button()
        Me.grpStatusNoTab = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ShapeContainer13 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.ShapeContainer14 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ShapeContainer10 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.ShapeContainer11 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.ShapeContainer12 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grpStatusNoTab1 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel364 = New System.Windows.Forms.Panel()
        Me.ShapeContainer343 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.lblSWConversionDoneCH1 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Panel365 = New System.Windows.Forms.Panel()
        Me.ShapeContainer344 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel360 = New System.Windows.Forms.Panel()
        Me.ShapeContainer339 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel359 = New System.Windows.Forms.Panel()
        Me.ShapeContainer338 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Panel361 = New System.Windows.Forms.Panel()
        Me.ShapeContainer340 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel363 = New System.Windows.Forms.Panel()
        Me.ShapeContainer342 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Panel362 = New System.Windows.Forms.Panel()
        Me.ShapeContainer341 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmdReadADC = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLongHWSettleDelay = New System.Windows.Forms.Label()
        Me.lblHWSettleDelay = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.txtBatteryThermBeta = New System.Windows.Forms.NumericUpDown()
        Me.txtBatteryThermR1 = New System.Windows.Forms.NumericUpDown()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.txtBatteryThermRT = New System.Windows.Forms.NumericUpDown()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabThresholds = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtSkinThermBeta = New System.Windows.Forms.NumericUpDown()
        Me.txtSkinThermR1 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtSkinThermRT = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkTelemetryEnable = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.ovlThreshold1_CH1 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold4_CH1 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold1_CH2 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold2_CH2 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold2_CH3 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold3_CH3 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold2_CH1 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold1_CH3 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold3_CH1 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlThreshold3_CH2 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH1 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH2 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH6 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH7 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH8 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH5 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH3 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlSWConversionDoneCH4 = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlMBGError = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlEOCRT = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.ovlEOCLatched = New SMB1380GUI.BadgerControls.BadgerOvalShape()
        Me.chkUseAntialiasFilterCH8 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH7 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH6 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH5 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH4 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH3 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH2 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseAntialiasFilterCH1 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH8 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH7 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH6 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH5 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH4 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH3 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH2 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkUseInputBufferCH1 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH8 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH7 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH6 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH5 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH4 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH3 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH2 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkConversionReqCH1 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.dudADCCh8 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh7 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh6 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh5 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh4 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh3 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh2 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudADCCh1 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.chkHWConvNeededCH8 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH7 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH6 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH5 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH4 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH3 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH2 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkHWConvNeededCH1 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH8 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH7 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH6 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH5 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH4 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH3 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH2 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.chkLongHWSettlingEnableCH1 = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.cboLongHWSettleDelay = New SMB1380GUI.BadgerControls.BadgerComboBox()
        Me.cboHWSettleDelay = New SMB1380GUI.BadgerControls.BadgerComboBox()
        Me.chkADCFromSWOnly = New SMB1380GUI.BadgerControls.BadgerCheckBox()
        Me.pnlDir_TH4_CH1 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH4_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH4_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH3_CH3 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH3_CH3 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH3_CH3 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH3_CH2 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH3_CH2 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH3_CH2 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH3_CH1 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH3_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH3_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH2_CH3 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH2_CH3 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH2_CH3 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH2_CH2 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH2_CH2 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH2_CH2 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH2_CH1 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH2_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH2_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH1_CH3 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH1_CH3 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH1_CH3 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.pnlDir_TH1_CH2 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH1_CH2 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH1_CH2 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.dudThreshold3_CH1_Hyst = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold2_CH1_Hyst = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold4_CH1_Hyst = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold3_CH3 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold1_CH1_Hyst = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold3_CH2 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold2_CH3 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold2_CH2 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold1_CH3 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold1_CH2 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold4_CH1 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold2_CH1 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold3_CH1 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.dudThreshold1_CH1 = New SMB1380GUI.BadgerControls.BadgerDomainUpDown()
        Me.pnlDir_TH1_CH1 = New SMB1380GUI.BadgerControls.BadgerPanel()
        Me.optDirLTE_TH1_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.optDirGT_TH1_CH1 = New SMB1380GUI.BadgerControls.BadgerRadioButton()
        Me.SearchDescriptions1 = New SearchDescriptions()
        Me.grpChannel8 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.fraConfigRegs.SuspendLayout()
        CType(Me.grdRegisters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTADCConfig.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpStatusNoTab.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.grpStatusNoTab1.SuspendLayout()
        Me.Panel364.SuspendLayout()
        Me.Panel365.SuspendLayout()
        Me.Panel360.SuspendLayout()
        Me.Panel359.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel361.SuspendLayout()
        Me.Panel363.SuspendLayout()
        Me.Panel362.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtBatteryThermBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatteryThermR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatteryThermRT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMain.SuspendLayout()
        Me.tabThresholds.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtSkinThermBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSkinThermR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSkinThermRT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.pnlDir_TH4_CH1.SuspendLayout()
        Me.pnlDir_TH3_CH3.SuspendLayout()
        Me.pnlDir_TH3_CH2.SuspendLayout()
        Me.pnlDir_TH3_CH1.SuspendLayout()
        Me.pnlDir_TH2_CH3.SuspendLayout()
        Me.pnlDir_TH2_CH2.SuspendLayout()
        Me.pnlDir_TH2_CH1.SuspendLayout()
        Me.pnlDir_TH1_CH3.SuspendLayout()
        Me.pnlDir_TH1_CH2.SuspendLayout()
        Me.pnlDir_TH1_CH1.SuspendLayout()
        Me.grpChannel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbtnOpenFile, Me.tbtnSaveFile, Me.tbtnOptions1, Me.tbtnPrint, Me.tbtnCompareFiles, Me.ToolStripSeparator3, Me.tbtnQuit, Me.ToolStripSeparator1, Me.lblTitle, Me.lblLogo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1054, 39)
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
        Me.lblTitle.Size = New System.Drawing.Size(504, 36)
        Me.lblTitle.Tag = "http://links.example/PMI8950"
        Me.lblTitle.Text = "Talvavan Power Management Interface "
        Me.lblTitle.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'lblLogo
        '
        Me.lblLogo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblLogo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.lblLogo.Image = My.Resources.Resources.qti
        Me.lblLogo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.lblLogo.Size = New System.Drawing.Size(220, 36)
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
        Me.StatusStrip1.Size = New System.Drawing.Size(1054, 22)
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
        Me.lblHover.Size = New System.Drawing.Size(496, 17)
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
        Me.lnkWebsite.Text = "www.talvavan.com"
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
        Me.llblIpCat.Size = New System.Drawing.Size(42, 13)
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
        'tabTADCConfig
        '
        Me.tabTADCConfig.BackColor = System.Drawing.Color.White
        Me.tabTADCConfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tabTADCConfig.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabTADCConfig.Controls.Add(Me.grpChannel8)
        Me.tabTADCConfig.Controls.Add(Me.GroupBox3)
        Me.tabTADCConfig.Controls.Add(Me.grpStatusNoTab)
        Me.tabTADCConfig.Controls.Add(Me.cmdReadADC)
        Me.tabTADCConfig.Controls.Add(Me.TableLayoutPanel1)
        Me.tabTADCConfig.Controls.Add(Me.lblLongHWSettleDelay)
        Me.tabTADCConfig.Controls.Add(Me.lblHWSettleDelay)
        Me.tabTADCConfig.Controls.Add(Me.cboLongHWSettleDelay)
        Me.tabTADCConfig.Controls.Add(Me.cboHWSettleDelay)
        Me.tabTADCConfig.Controls.Add(Me.chkADCFromSWOnly)
        Me.tabTADCConfig.Location = New System.Drawing.Point(4, 24)
        Me.tabTADCConfig.Name = "tabTADCConfig"
        Me.tabTADCConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTADCConfig.Size = New System.Drawing.Size(788, 538)
        Me.tabTADCConfig.TabIndex = 0
        Me.tabTADCConfig.Text = "ADC Operation"
        Me.tabTADCConfig.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdEnableTelemetry)
        Me.GroupBox3.Controls.Add(Me.chkTelemetryEnable)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(309, 61)
        Me.GroupBox3.TabIndex = 234
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Enable/Disable Telemetry Module"
        '
        'cmdEnableTelemetry
        '
        Me.cmdEnableTelemetry.Location = New System.Drawing.Point(227, 19)
        Me.cmdEnableTelemetry.Name = "cmdEnableTelemetry"
        Me.cmdEnableTelemetry.Size = New System.Drawing.Size(71, 26)
        Me.cmdEnableTelemetry.TabIndex = 233
        Me.cmdEnableTelemetry.Text = "Update"
        Me.cmdEnableTelemetry.UseVisualStyleBackColor = True
        '
        'grpStatusNoTab
        '
        Me.grpStatusNoTab.Controls.Add(Me.Panel1)
        Me.grpStatusNoTab.Controls.Add(Me.grpStatusNoTab1)
        Me.grpStatusNoTab.Controls.Add(Me.Label32)
        Me.grpStatusNoTab.Controls.Add(Me.Panel5)
        Me.grpStatusNoTab.Controls.Add(Me.Label33)
        Me.grpStatusNoTab.Controls.Add(Me.Panel4)
        Me.grpStatusNoTab.Controls.Add(Me.Panel3)
        Me.grpStatusNoTab.Controls.Add(Me.Label31)
        Me.grpStatusNoTab.Location = New System.Drawing.Point(338, 3)
        Me.grpStatusNoTab.Name = "grpStatusNoTab"
        Me.grpStatusNoTab.Size = New System.Drawing.Size(440, 193)
        Me.grpStatusNoTab.TabIndex = 1
        Me.grpStatusNoTab.TabStop = False
        Me.grpStatusNoTab.Text = "Status "
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(235, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(186, 108)
        Me.Panel1.TabIndex = 284
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.ShapeContainer13)
        Me.Panel14.Location = New System.Drawing.Point(8, 53)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(31, 14)
        Me.Panel14.TabIndex = 287
        '
        'ShapeContainer13
        '
        Me.ShapeContainer13.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer13.Name = "ShapeContainer13"
        Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold1_CH1})
        Me.ShapeContainer13.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer13.TabIndex = 0
        Me.ShapeContainer13.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ShapeContainer5)
        Me.Panel6.Location = New System.Drawing.Point(151, 53)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(31, 14)
        Me.Panel6.TabIndex = 303
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold4_CH1})
        Me.ShapeContainer5.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer5.TabIndex = 0
        Me.ShapeContainer5.TabStop = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightCyan
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(186, 24)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Threshold Crossing Detection"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ShapeContainer14)
        Me.Panel15.Location = New System.Drawing.Point(8, 69)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(31, 14)
        Me.Panel15.TabIndex = 285
        '
        'ShapeContainer14
        '
        Me.ShapeContainer14.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold1_CH2})
        Me.ShapeContainer14.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer14.TabIndex = 0
        Me.ShapeContainer14.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.ShapeContainer10)
        Me.Panel11.Location = New System.Drawing.Point(57, 69)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(31, 14)
        Me.Panel11.TabIndex = 293
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThreshold2_CH2})
        Me.ShapeContainer10.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer10.TabIndex = 0
        Me.ShapeContainer10.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(153, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 302
        Me.Label4.Text = "TH4"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
