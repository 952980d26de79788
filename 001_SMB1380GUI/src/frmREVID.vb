''' <summary>
''' A form for viewing and editing one module's registers. The constructor builds extra controls
''' from generated code. Grid and number-format events go to the shared Controller, and the read and
''' write buttons go to a new clsReadWriteREVID bound to this form. A user close hides the form
''' instead of closing it, so the instance and its grid stay alive. Ctrl+Shift+O opens a login
''' dialog when gblnSambaMode is false. The Shown event sets clsREVIDGlobals.gblnIsModuleFormLoaded
''' once the grid is set up.
''' </summary>
Public Class frmREVID

#Region "Class Properties"
    Private strChecksum As String
    Public Property GUICheckSum() As String
        Get
            Return strChecksum
        End Get
        Set(ByVal value As String)
            ' Setting the property also rewrites lblChecksum, so the label always matches the
            ' stored value.
            strChecksum = value
            lblChecksum.Text = "Checksum: " & strChecksum
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The text comes from a shared global, so hovering over either tab shows the module name as it
    ''' is at that moment.
    ''' </summary>
    Private Sub TabPage_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tabStatus.MouseMove, tabMain.MouseMove
        ShowPartName()
    End Sub

    Private Sub ShowPartName()
        lblHover.Text = "Module: " & clsREVIDGlobals.strModuleName
    End Sub

    Private Sub frmModule_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only user-started closes are cancelled and turned into a hide; any other close reason
        ' lets the form close normally.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
    Private Sub frmREVID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            If e.Shift = True Then
                If Not (gblnSambaMode) Then
                    ' The key must be O with both Ctrl and Shift held, and only while
                    ' gblnSambaMode is false.
                    If (e.KeyCode = Keys.O) Then

                        LoginForm1.ShowDialog()

                        ' Display file assignments screen if login verified
                        If (LoginForm1.CheckPassword) Then

                            ' Launch Screen
                            Dim objUI As New clsREVIDUI(Me)
                            ' Each successful login creates a new clsREVIDUI tied to this form.
                            objUI.DisplayMode(True)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub frmModule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub frmModule_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim strControl As String = ""

        If Not IsNothing(Me.ActiveControl) Then
            strControl = Me.ActiveControl.Name
        End If

        ' This runs the same Controller routine as the CellEnter handler, so the starting cell
        ' gets that handling before any user click. The grid then scrolls to its first row.
        Controller.grd_Cellenter(Me.grdRegisters)
        Me.grdRegisters.FirstDisplayedScrollingRowIndex = 0

        ' The flag is set last, after the grid has been prepared.
        clsREVIDGlobals.gblnIsModuleFormLoaded = True
    End Sub

    Private Sub grdRegisters_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRegisters.CellEnter
        Dim strControl As String = ""

        If Not IsNothing(Me.ActiveControl) Then
            strControl = Me.ActiveControl.Name
        End If

        Controller.grd_Cellenter(Me.grdRegisters)
    End Sub

    Private Sub grdRegisters_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdRegisters.EditingControlShowing
        Controller.grd_EditingControlShowing(Me.grdRegisters, e)
    End Sub

    Private Sub grdRegisters_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRegisters.CellContentClick

    End Sub

    '/**
    ' * @brief Modifies values in the gridview when the radio button is checked.
    ' * @param sender: Not used in this function;
    ' *        e: Not used in this function;
    ' */ 
    Private Sub optFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormatBin.CheckedChanged, _
                                                                                                             optFormatDec.CheckedChanged, _
                                                                                                             optFormatHex.CheckedChanged
        ' Each test reads the current Checked state, not the sender. Whichever radio button raised
        ' the event, the grid is redrawn in the base of the selected button.
        If optFormatBin.Checked Then
            Controller.ShowGridData(BadgerControls.BaseIndex.BINARY, optFormatBin, optFormatDec, optFormatHex, grdRegisters)
        End If

        If optFormatHex.Checked Then
            Controller.ShowGridData(BadgerControls.BaseIndex.HEXADECIMAL, optFormatBin, optFormatDec, optFormatHex, grdRegisters)
        End If

        If optFormatDec.Checked Then
            Controller.ShowGridData(BadgerControls.BaseIndex.DECIMAL, optFormatBin, optFormatDec, optFormatHex, grdRegisters)
        End If
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' This runs after InitializeComponent, so the designer's controls already exist when the
        ' generated code loads onto the form.
        Dim obj As New clsAutoGenRevId
        obj.LoadControlsFromGeneratedCode(Me)
        obj = Nothing
    End Sub

    Private Sub cmdDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaults.Click
        ' Controller gets the form's Name string, not the form object.
        Controller.LoadDefaults(Me.Name)
    End Sub

    Private Sub cboRegisters_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRegisters.SelectedIndexChanged
        ' Requiring the combo to have focus ignores selection changes made from code, so only user
        ' picks trigger RegistersComboClick. Both names are uppercased, so the match ignores case.
        If (Not IsNothing(Me.ActiveControl) AndAlso Me.ActiveControl.Name.ToUpper = "cboRegisters".ToUpper) Then Controller.RegistersComboClick(cboRegisters, grdRegisters)
    End Sub

    ''' <summary>
    ''' Both cmdReadRegisters and cmdRead share this handler.
    ''' </summary>
    Private Sub cmdReadRegisters_Click(sender As Object, e As EventArgs) Handles cmdReadRegisters.Click, cmdRead.Click
        Dim objRead As New clsReadWriteREVID(Me)
        objRead.ReadRegistersRevId()
    End Sub

    Private Sub cmdWriteRegisters_Click(sender As Object, e As EventArgs) Handles cmdWriteRegisters.Click
        Dim objWrite As New clsReadWriteREVID(Me)
        objWrite.WriteRegistersRevId()
    End Sub

    Private Sub tbtnQuit_Click(sender As Object, e As EventArgs) Handles tbtnQuit.Click
        Me.Hide()
    End Sub

    Private Sub llblIpCat_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblIpCat.LinkClicked
        Dim bLst As BadgerList
        Dim lIpBase As Long

        bLst = CType(cboRegisters.SelectedItem, BadgerList)
        ' With no selection, nothing opens.
        If bLst Is Nothing Then Exit Sub

        ' The Long mask keeps only bits 8 to 15. For example, ItemData &H12345 gives &H2300.
        lIpBase = bLst.ItemData And &HFF00&

        With New clsIPCAT
            ' The masked base goes along with the combo's displayed text.
            .OpenLink(lIpBase, cboRegisters.Text)
        End With
    End Sub
End Class
