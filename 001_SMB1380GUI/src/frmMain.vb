' Main window of the GUI. On load it fills the slave-address list, picks an I2C master type from
' the application title, registers itself with Controller and builds the UI. After that, most
' buttons and menu items either call into Controller or open other forms. _blnMainLoaded keeps the
' slave-address handlers inert until loading has finished. A Ctrl+Shift key combination reveals
' controls that are otherwise disabled or hidden.
Imports SMB1380GUI.clsProjectGlobals
Public Class frmMain

    Private strPartRevision As String
    ''' <summary>
    ''' Stays False until the very end of frmMain_Load, so events raised during setup are ignored.
    ''' For example, setting SelectedIndex = 0 raises SelectedIndexChanged, but that event never
    ''' reaches Controller.UpdateI2CDrawingBits.
    ''' </summary>
    Public _blnMainLoaded As Boolean = False

#Region "INITIALIZATION CODE AND SUPPORTING ROUTINES"

    Public Sub Main()
        Show()
    End Sub
    ''' <summary>
    ''' The dongle status is refreshed only after the interface has been disconnected and requested
    ''' again, so the status check runs against the newly created references.
    ''' </summary>
    Private Sub ResetDongle()

        clsDongleInterface.GetDongleInterface().DisconnectDongle() 'wipes out the present references
        clsDongleInterface.GetDongleInterface() 'creates new references
        Controller.UpdateDongleStatus()

    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Initialize forms
        grpOptions.Height = 77

        Dim i As Integer

        ' Only even addresses are listed: 0 to 252 in steps of 2, which gives 127 entries because
        ' 253 is odd and never reached. Hex gives no leading zero, so PadLeft makes every entry
        ' two digits. For example, index 5 holds 10, shown as "0A".
        For i = 0 To 253 Step &H2
            cboSlaveAddress.Items.Add(Hex(i).PadLeft(2, "0"c))
        Next

        cboSlaveAddress.SelectedIndex = 0

        ' The match uses the upper-cased title, so "SMB1380" + "GUI" matches the title
        ' "SMB1380GUI". Any title not listed falls back to DONGLE. Every branch sets gI2CType
        ' before calling ChangeI2CMaster and UpdateDongleStatus.
        Select Case My.Application.Info.Title.ToString.ToUpper()
            Case "SMB1380" + "GUI".ToUpper()
                gI2CType = I2CType.DONGLE
                Controller.ChangeI2CMaster()
                Controller.UpdateDongleStatus()
            Case "PmicViGUI".ToUpper(), "FSI.exe".ToUpper()
                gI2CType = I2CType.TF3P0
                Controller.ChangeI2CMaster()
                Controller.UpdateDongleStatus()
            Case "PMIC_VI_Lab_Bench_Scripter".ToUpper(), "PmicViLib".ToUpper()
                gI2CType = I2CType.TF1P5
                Controller.ChangeI2CMaster()
                Controller.UpdateDongleStatus()
            Case Else
                gI2CType = I2CType.DONGLE
                Controller.ChangeI2CMaster()
                Controller.UpdateDongleStatus()
        End Select

        ' The form is registered with Controller before LoadUI runs and before _blnMainLoaded is
        ' set.
        Controller.SetMainFormInstance(Me)

        Controller.LoadUI()

        ' The window caption carries the running assembly's version number.
        Text = "SMB1380 - " + Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        _blnMainLoaded = True


    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Passing the FormClosingEventArgs through lets UnloadUI set e.Cancel to keep the window
        ' open.
        Controller.UnloadUI(e)

    End Sub

    ''' <summary>
    ''' Only Ctrl+Shift combinations are handled. O enables CSIR writing and shows the config-file
    ''' button, X does nothing, and V hands part-revision selection to Controller.
    ''' </summary>
    Private Sub frmMain_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control = True AndAlso e.Shift = True Then
            If e.KeyCode = Keys.O Then
                cmdWriteCSIR.Enabled = True
                cmdLoadConfigFile.Visible = True
            ElseIf e.KeyCode = Keys.X Then
            ElseIf e.KeyCode = Keys.V Then
                Controller.SelectPartRevision()
            End If

        End If

    End Sub

#End Region

#Region "GUI ROUTINES"

    Private Sub cmdResetDongle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetDongle.Click

        ResetDongle()

    End Sub

    Private Sub cmdUserSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUserSettings.Click

        Dim frmAdvancedOptions As New frmUserSettings
        frmAdvancedOptions.ShowDialog(Me)

    End Sub

    Private Sub cmdPrintCSIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cmdCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCharger.Click

        ' The wait cursor covers only the lookup of the form instance. The result is typed as
        ' frmCharger, so GetFormInstance must return a form of that type for this name.
        Cursor.Current = Cursors.WaitCursor
        Dim frmFormInstance As frmCharger
        frmFormInstance = Controller.GetFormInstance(frmCharger.Name, True)
        frmFormInstance.Show()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub cmdRevID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRevID.Click

        Cursor.Current = Cursors.WaitCursor
        Dim frmFormInstance As frmREVID
        frmFormInstance = Controller.GetFormInstance(frmREVID.Name, True)
        frmFormInstance.Show()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub cmdADC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdADC.Click

        Cursor.Current = Cursors.WaitCursor
        Dim frmFormInstance As frmADC
        frmFormInstance = Controller.GetFormInstance(frmADC.Name, True)
        frmFormInstance.Show()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub cmdWriteCSIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteCSIR.Click
        ' A new clsSecondaryController is built for each click, so no state is kept from one write
        ' to the next.
        Dim o As New clsSecondaryController
        o.WriteCSIR()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Controller.SambaMode(Me)
    End Sub

    Private Sub mnuCloseForms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCloseForms.Click

        Controller.CloseModuleForms()

    End Sub
    Private Sub cmdLoadConfigFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadConfigFile.Click

        Dim o As New frmLoadDataFile
        o.Show()

    End Sub

    Private Sub cmdVerifyCSIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyCSIR.Click

        ' Uses the VB default instance of the form, unlike the buttons above that go through
        ' Controller.GetFormInstance.
        frmCreateVerifyCSIR.Show()

    End Sub

    Private Sub cmdGP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGP.Click

        frmGP.Show()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub mnuOTPBurnInstructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOTPBurnInstructions.Click
        System.Diagnostics.Process.Start("https://docs.vendor.example/guis/SMB1380_CSIR_Write_Using_GUI.pdf?Web=1")
    End Sub

#End Region
    Private Sub ReportBugRequestNewFeatureToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportBugRequestNewFeatureToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://tracker.vendor.example/browse/GUIBUGS")
    End Sub
    Private Sub cmdJira_Click(sender As System.Object, e As System.EventArgs) Handles cmdJira.Click
        ' The button reuses the menu handler, so both open the same page.
        ReportBugRequestNewFeatureToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub cmdTestI2C_Click(sender As Object, e As EventArgs) Handles cmdTestI2C.Click

        ' Each read takes byte 0 of the returned array and shows it in hex. The write at the end
        ' reuses the address 0x2E0 that is still set from the preceding read, and the read after
        ' it shows the value as stored.
        Dim br As New BadgerRegister

        br.FullAddress = &H103S

        MsgBox(Hex(CType(oI2C.ReadI2C(br), Byte())(0)))

        br.FullAddress = &H403S
        MsgBox(Hex(CType(oI2C.ReadI2C(br), Byte())(0)))

        br.FullAddress = &H2E0S
        MsgBox(Hex(CType(oI2C.ReadI2C(br), Byte())(0)))

        br.RegisterValue = &HAAS
        oI2C.WriteI2C(br)

        br.FullAddress = &H2E0S
        MsgBox(Hex(CType(oI2C.ReadI2C(br), Byte())(0)))

    End Sub

#Region "I2C Initialization"

    Private Sub cboSlaveAddress_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSlaveAddress.SelectedIndexChanged

        ' We have an event handler for an unconstrained combobox. We control the control changed event from the forms code behind file.

        If _blnMainLoaded Then
            ' Runs only after loading is complete; otherwise filling and preselecting the list
            ' would trigger it.
            Controller.UpdateI2CDrawingBits(-1)
        End If
    End Sub
    Private Sub cmdFindNextSlaveAddress_Click(sender As Object, e As EventArgs) Handles cmdFindNextSlaveAddress.Click
        If _blnMainLoaded Then
            Cursor.Current = Cursors.WaitCursor
            ' Unlike FindSlaveAddress below, this search shows a wait cursor while it runs.
            Controller.FindNextSlaveAddress()
            Cursor.Current = Cursors.Default
        End If
    End Sub


    Private Sub cmdFindSlaveAddress_Click(sender As Object, e As EventArgs) Handles cmdFindSlaveAddress.Click
        If _blnMainLoaded Then
            Controller.FindSlaveAddress()
        End If
    End Sub

#End Region

End Class
