' Declares the fields of a designer-generated partial Windows Forms class: PowerPacks shape
' containers and oval shapes, panels declared beside LTE and GT radio-button pairs for each TH and
' CH index, two groups of NumericUpDown inputs for Beta, R1 and RT values, buttons, labels and one
' private string. The fields only hold references, so each stays Nothing until some member of
' frmADC assigns it. Every member of the partial class shares these fields.
Imports System.IO.Ports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmADC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until it is assigned, so any disposal that goes through it must test for
    ''' Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' A PowerPacks ShapeContainer is the control that hosts shape objects on a form; one container
    ''' is declared beside each of the two threshold ovals.
    ''' </summary>
    Friend WithEvents ShapeContainer13 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ovlThreshold1_CH1 As BadgerControls.BadgerOvalShape
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer14 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ovlThreshold1_CH2 As BadgerControls.BadgerOvalShape
    ''' <summary>
    ''' The names follow the pattern pnlDir_TH&lt;n&gt;_CH&lt;m&gt; with matching optDirLTE and
    ''' optDirGT fields. Handles clauses refer to WithEvents fields by name, so renaming one of the
    ''' three names for a threshold and channel must be done for all of them together.
    ''' </summary>
    Friend WithEvents pnlDir_TH4_CH1 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH4_CH1 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH4_CH1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH3_CH3 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH3_CH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH3_CH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH3_CH2 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH3_CH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH3_CH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH3_CH1 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH3_CH1 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH3_CH1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH2_CH3 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH2_CH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH2_CH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH2_CH2 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH2_CH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH2_CH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH2_CH1 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH2_CH1 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH2_CH1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH1_CH3 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH1_CH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH1_CH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH1_CH2 As BadgerControls.BadgerPanel
    Friend WithEvents optDirLTE_TH1_CH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents optDirGT_TH1_CH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlDir_TH1_CH1 As BadgerControls.BadgerPanel
    Friend WithEvents grpStatusNoTab As System.Windows.Forms.GroupBox
    Friend WithEvents grpStatusNoTab1 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between the control's Minimum and Maximum, so these
    ''' inputs yield numbers rather than text despite the txt prefix.
    ''' </summary>
    Friend WithEvents txtBatteryThermBeta As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtBatteryThermR1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents txtBatteryThermRT As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdReadADC As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' This group has the same Beta, R1 and RT inputs as the battery group, so code that reads one
    ''' set can read the other the same way.
    ''' </summary>
    Friend WithEvents txtSkinThermBeta As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSkinThermR1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtSkinThermRT As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdEnableTelemetry As System.Windows.Forms.Button
    Friend WithEvents grpChannel8 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' It is private, so only members of frmADC, in any part of the partial class, can read or set
    ''' it.
    ''' </summary>
    Private strChecksum As String

End Class
