' Part of the charger window: whenever the pointer moves over any listed tab, panel or group, the
' hover label shows the current module name, and disposal releases designer-created components
' before the base form cleans up.
Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' One handler serves every listed container, so the label refreshes wherever the pointer
    ''' rests; a child control not in this list does not raise its parent's MouseMove.
    ''' </summary>
    Private Sub TabPage_MouseMove(sender As Object, e As MouseEventArgs) Handles _
                tabInt_Status.MouseMove, pnlCommand4.MouseMove, tlpIRQs.MouseMove, pnlCommand1.MouseMove, pnlStatus1.MouseMove, tabEngConfig.MouseMove, tabStatus.MouseMove, tabCommands.MouseMove, tabTherm.MouseMove, tabIRQ.MouseMove, tabSysOperation.MouseMove, tabOTG.MouseMove, grpOutputSettings.MouseMove, pnlIntTemp.MouseMove, tabChargingSettings.MouseMove, tabInputControl.MouseMove, tabChargingParameters.MouseMove, tabMain.MouseMove, pnlCommandICL.MouseMove, pnlCommand5.MouseMove, pnlCommand3.MouseMove, pnlCommand2.MouseMove, tabTrim.MouseMove
        ShowPartName()
    End Sub

    Private Sub ShowPartName()
        ' The shared module name is read on each move, so a changed value appears on the next
        ' pointer movement.
        lblHover.Text = "Module: " & clsChargerGlobals.strModuleName
    End Sub

#Region "Dispose"
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal, and only if any were
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so base cleanup still happens if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

End Class
