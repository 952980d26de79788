' A charger register form: it declares its radio-button panels, check boxes, status ovals and
' buttons, keeps a checksum string that is mirrored into a label, and passes grid, format, chart
' and button events on to Controller or to a new clsReadWriteCharger. The constructor loads
' controls from the generated charger code. Shown then sets the per-part controls, the interrupt
' table and the register grid, and only then raises clsChargerGlobals.gblnIsModuleFormLoaded. The
' chart handler checks that flag before replotting. Closing by the user, and the Quit button, only
' hide the form, so the same instance and its control values can be shown again.
Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses can attach to their events.
    ''' Each pnl panel is declared with its label and its numbered opt radio buttons.
    ''' </summary>
    Friend WithEvents pnlEnableVCONN As BadgerControls.BadgerPanel
    Friend WithEvents optEnableVCONN0 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents optEnableVCONN1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlUFPExit As BadgerControls.BadgerPanel
    Friend WithEvents optUFPExit0 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents optUFPExit1 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ovlBuckOC As BadgerControls.BadgerOvalShape
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer21 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ovlThermRegActive As BadgerControls.BadgerOvalShape
    Friend WithEvents pnlBuckOCDG As BadgerControls.BadgerPanel
    Friend WithEvents optBuckOCDG0 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents optBuckOCDG1 As BadgerControls.BadgerRadioButton
    Friend WithEvents chkDisableFastVirtualDiode As BadgerControls.BadgerCheckBox
    Friend WithEvents pnlFullOnHyst As BadgerControls.BadgerPanel
    Friend WithEvents optFullOnHyst0 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents optFullOnHyst1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlBuckVoltageRefFullOn As BadgerControls.BadgerPanel
    Friend WithEvents optBuckVoltageRefFullOn0 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents optBuckVoltageRefFullOn1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlFPFET As BadgerControls.BadgerPanel
    Friend WithEvents optFPFET0 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents optFPFET1 As BadgerControls.BadgerRadioButton
    Friend WithEvents chkBypass_ICHRG_AMPF As BadgerControls.BadgerCheckBox
    Friend WithEvents chkScale10 As BadgerControls.BadgerCheckBox
    Friend WithEvents chkScale20 As BadgerControls.BadgerCheckBox
    Friend WithEvents chkScale33 As BadgerControls.BadgerCheckBox
    Friend WithEvents chkEnableScaling As BadgerControls.BadgerCheckBox
    Friend WithEvents cmdINOV_On As Button
    Friend WithEvents chkEnableHVDCPAuthAlgo As BadgerControls.BadgerCheckBox
    Friend WithEvents chkEnableHVDCPAutoIncMode As BadgerControls.BadgerCheckBox
    ''' <summary>
    ''' The two BATOCP groups each have eight options, suffixed 0 through 7. They are declared out
    ''' of numeric order, which has no effect on how they behave.
    ''' </summary>
    Friend WithEvents pnlBATOCP_DELAY_TIMEOUT As BadgerControls.BadgerPanel
    Friend WithEvents optBATOCP_DELAY_TIMEOUT2 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_DELAY_TIMEOUT7 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_DELAY_TIMEOUT6 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_DELAY_TIMEOUT3 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_DELAY_TIMEOUT0 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_DELAY_TIMEOUT5 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents optBATOCP_DELAY_TIMEOUT4 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_DELAY_TIMEOUT1 As BadgerControls.BadgerRadioButton
    Friend WithEvents pnlBATOCP_TH As BadgerControls.BadgerPanel
    Friend WithEvents optBATOCP_TH2 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_TH7 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_TH6 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_TH3 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_TH0 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_TH5 As BadgerControls.BadgerRadioButton
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents optBATOCP_TH4 As BadgerControls.BadgerRadioButton
    Friend WithEvents optBATOCP_TH1 As BadgerControls.BadgerRadioButton

    ''' <summary>
    ''' The label is refreshed only when the value is assigned through this property; writing
    ''' strChecksum directly leaves lblChecksum showing the old text.
    ''' </summary>
    Public Property GUICheckSum() As String
        Get
            Return strChecksum
        End Get
        Set(ByVal value As String)
            strChecksum = value
            lblChecksum.Text = "Checksum: " & strChecksum
        End Set
    End Property


    ''' <summary>
    ''' Only a user-initiated close is cancelled and turned into a hide. Closes for other reasons,
    ''' such as application exit or a Windows shutdown, go ahead normally.
    ''' </summary>
    Private Sub frmModule_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Left empty on purpose: setup is split between the constructor and the Shown handler.
    ''' </summary>
    Private Sub frmModule_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shown is raised only the first time the form is displayed, so hiding and reshowing the form
    ''' does not repeat this setup.
    ''' </summary>
    Private Sub frmModule_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim objInterruptControl As clsChargerInterrupts
        Dim strActiveControl As String
        Dim objChargerGen As New clsAutoGenCharger

        ' The same per-part update runs once for each of the three named settings: fast-charge
        ' current, DCIN ICL and USBIN ICL.
        Call objChargerGen.UpdateControlsPerPart(Me, "FastChargeCurrent")
        Call objChargerGen.UpdateControlsPerPart(Me, "DCINICL")
        Call objChargerGen.UpdateControlsPerPart(Me, "USBINICL")

        objInterruptControl = New clsChargerInterrupts
        objInterruptControl.LoadControls(tlpIRQs)

        strActiveControl = ""
        If Not IsNothing(ActiveControl) Then strActiveControl = ActiveControl.Name

        'Adding this to populate the programming register table
        Call Controller.grd_Cellenter(grdRegisters)
        ' After the grid is filled, the view is scrolled back to the first row.
        grdRegisters.FirstDisplayedScrollingRowIndex = 0

        '' this flag is set to true at the end of load
        '' to prevent other stuff in control events from running prematurely
        clsChargerGlobals.gblnIsModuleFormLoaded = True

        ' This runs after the loaded flag is set, so any control events it triggers are no longer
        ' held back by that flag.
        Call Controller.UpdatePartRevision()

    End Sub

    ''' <summary>
    ''' The active control's name is compared in upper case on both sides. When no control is
    ''' active, the name is an empty string, which falls through to Case Else and refreshes the
    ''' grid.
    ''' </summary>
    Private Sub grdRegisters_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRegisters.CellEnter
        Dim strActiveControl As String
        Dim strTemp As String

        strActiveControl = ""
        If Not IsNothing(ActiveControl) Then strActiveControl = ActiveControl.Name

        strTemp = strActiveControl.ToUpper

        Select Case strTemp
            Case optStepChargingSource0.Name.ToUpper, optStepChargingSource1.Name.ToUpper
                'Exit this control because it was just clicked
            Case Else
                Call Controller.grd_Cellenter(grdRegisters)
        End Select

    End Sub

    ''' <summary>
    ''' The grid's editing control is handed to Controller, together with the event arguments, when
    ''' a cell enters edit mode.
    ''' </summary>
    Private Sub grdRegisters_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdRegisters.EditingControlShowing
        Call Controller.grd_EditingControlShowing(grdRegisters, e)
    End Sub

    ''' <summary>
    ''' One handler serves all three format buttons. A switch raises CheckedChanged for both the
    ''' button being cleared and the button being set, so ShowGridData may run more than once per
    ''' switch. Each call passes the base of whichever button is checked at that moment.
    ''' </summary>
    Private Sub optFormat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFormatHex.CheckedChanged, optFormatDec.CheckedChanged, optFormatBin.CheckedChanged

        If optFormatBin.Checked Then
            Call Controller.ShowGridData(BadgerControls.BaseIndex.BINARY, optFormatBin, optFormatDec, optFormatHex, grdRegisters)
        End If

        If optFormatHex.Checked Then
            Call Controller.ShowGridData(BadgerControls.BaseIndex.HEXADECIMAL, optFormatBin, optFormatDec, optFormatHex, grdRegisters)
        End If

        If optFormatDec.Checked Then
            Call Controller.ShowGridData(BadgerControls.BaseIndex.DECIMAL, optFormatBin, optFormatDec, optFormatHex, grdRegisters)
        End If

    End Sub

    ''' <summary>
    ''' InitializeComponent must run first so that the controls exist before the form is passed to
    ''' LoadControlsFromGeneratedCode.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim objCharger As New clsAutoGenCharger
        Call objCharger.LoadControlsFromGeneratedCode(Me)

    End Sub

    ''' <summary>
    ''' A double-click on the chart loads the second chart.
    ''' </summary>
    Private Sub Chart1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick
        Call Controller.LoadChart2()
    End Sub

    ''' <summary>
    ''' The chart is replotted only after the Shown setup has finished and while gblnRead is False.
    ''' Both conditions are evaluated, because And does not short-circuit, which makes no difference
    ''' for plain Booleans.
    ''' </summary>
    Private Sub txtVinChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVinChart.ValueChanged
        If clsChargerGlobals.gblnIsModuleFormLoaded And (gblnRead = False) Then
            Call Controller.PlotChart()
        End If
    End Sub

    Private Sub cmdDefaults_Click(sender As System.Object, e As System.EventArgs) Handles cmdDefaults.Click
        Call Controller.LoadDefaults(Me.Name)
    End Sub

    ''' <summary>
    ''' The register combo is acted on only when it holds focus itself. A change of SelectedIndex
    ''' made from code while another control is active does nothing here.
    ''' </summary>
    Private Sub cboRegisters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRegisters.SelectedIndexChanged
        If Not IsNothing(Me.ActiveControl) AndAlso Me.ActiveControl.Name.ToUpper = "cboRegisters".ToUpper Then
            Call Controller.RegistersComboClick(cboRegisters, grdRegisters)
        End If
    End Sub

    ''' <summary>
    ''' Every click creates a new clsReadWriteCharger bound to this form, so the handler keeps no
    ''' reader state between clicks. The status and write buttons below follow the same pattern.
    ''' </summary>
    Private Sub cmdReadRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadRegisters.Click
        Dim objReadWrite As New clsReadWriteCharger(Me)
        objReadWrite.ReadRegistersCharger()
    End Sub

    Private Sub cmdReadStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadStatus.Click
        Dim objReadWrite As New clsReadWriteCharger(Me)
        objReadWrite.ReadStatusCharger()
    End Sub

    Private Sub cmdWriteRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteRegisters.Click
        Dim objReadWrite As New clsReadWriteCharger(Me)
        objReadWrite.WriteRegistersCharger()
    End Sub

    ''' <summary>
    ''' The toolbar Quit button hides the form just like a user close, keeping the instance for
    ''' later display.
    ''' </summary>
    Private Sub tbtnQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbtnQuit.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saving the hex file is passed to Controller without any arguments from this form.
    ''' </summary>
    Private Sub tbtnSaveFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbtnSaveFile.Click
        Call Controller.SaveHexFileCharger()
    End Sub

End Class
