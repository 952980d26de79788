' Handles the ADC register form's user events and passes the grid and format work to Controller,
' giving it the grid or option buttons on each call. When the user closes the form it is only
' hidden, so this instance and its grid stay alive to be shown again. When the form is shown, it
' syncs the controller with the current cell, scrolls the grid to the top and sets the shared
' loaded flag in clsADCGlobals. Outside Samba mode, Ctrl+Shift+O asks for a password before
' switching the display mode through clsADCUI.
Option Explicit On
Option Strict On
Option Infer Off

Partial Public Class frmADC
    Inherits System.Windows.Forms.Form

    Private Sub frmModule_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only closes started by the user are cancelled; closes for any other reason, such as
        ' application exit, go ahead so the program can still end.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If

    End Sub

    Private Sub frmADC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If (e.Control = True) Then
            If (e.Shift = True) Then
                If (gblnSambaMode = False) Then
                    If (e.KeyCode = Keys.O) Then
                        ' ShowDialog is modal, so CheckPassword is read only after the dialog is
                        ' dismissed; each successful check makes a new clsADCUI bound to this
                        ' form.
                        LoginForm1.ShowDialog()
                        If LoginForm1.CheckPassword = True Then
                            Dim m_ADC As clsADCUI = New clsADCUI(Me)
                            m_ADC.DisplayMode(True)
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub frmModule_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmModule_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim strControlName As String = ""

        If Not (IsNothing(Me.ActiveControl)) Then
            strControlName = Me.ActiveControl.Name
        End If

        Controller.grd_Cellenter(Me.grdRegisters)

        'force grid to scroll to the top to make presence of dropdown list apparent.
        Me.grdRegisters.FirstDisplayedScrollingRowIndex = 0

        ' The flag is set only after the grid has been synced and scrolled.
        clsADCGlobals.gblnIsModuleFormLoaded = True

    End Sub

    Private Sub grdRegisters_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRegisters.CellEnter

        Dim strControlName As String = ""

        If Not (IsNothing(Me.ActiveControl)) Then
            strControlName = Me.ActiveControl.Name
        End If

        Controller.grd_Cellenter(Me.grdRegisters)

    End Sub

    Private Sub grdRegisters_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdRegisters.EditingControlShowing

        Controller.grd_EditingControlShowing(Me.grdRegisters, e)

    End Sub

    Private Sub grdRegisters_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRegisters.CellContentClick

    End Sub

    ''' <summary>
    ''' One handler serves all three buttons. When the selection changes, CheckedChanged fires for
    ''' both the old and the new button, but only the checked one calls ShowGridData, so the grid is
    ''' redrawn once in the chosen base.
    ''' </summary>
    Private Sub optFormat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFormatBin.CheckedChanged, optFormatHex.CheckedChanged, optFormatDec.CheckedChanged

        If (optFormatBin.Checked) Then
            Controller.ShowGridData(BadgerControls.BaseIndex.BINARY, Me.optFormatBin, Me.optFormatDec, Me.optFormatHex, Me.grdRegisters)
        End If

        If (optFormatHex.Checked) Then
            Controller.ShowGridData(BadgerControls.BaseIndex.HEXADECIMAL, Me.optFormatBin, Me.optFormatDec, Me.optFormatHex, Me.grdRegisters)
        End If

        If (optFormatDec.Checked) Then
            Controller.ShowGridData(BadgerControls.BaseIndex.DECIMAL, Me.optFormatBin, Me.optFormatDec, Me.optFormatHex, Me.grdRegisters)
        End If

    End Sub

#Region "Public Interface"

    Public Property GUICheckSum As String
        Get
            Return strChecksum
        End Get
        Set(ByVal value As String)
            strChecksum = value
            ' Every assignment refreshes the label, so callers update the display just by setting
            ' the property.
            lblChecksum.Text = "Checksum: " & strChecksum
        End Set
    End Property

#End Region

End Class
