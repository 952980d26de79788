Partial Public Class frmADC
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Show the part name in status bar tabs"
    Private Sub TabPage_MouseMove(sender As Object, e As MouseEventArgs) Handles tabTADCConfig.MouseMove, tabMain.MouseMove 'handles movement over tab page text
        ShowPartName()
    End Sub

    Private Sub ShowPartName()
        ' Read on each move, so the label follows module changes.
        lblHover.Text = "Module: " & clsADCGlobals.strModuleName
    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped during finalization and when no components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form still disposes if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
