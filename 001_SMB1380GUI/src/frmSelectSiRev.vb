''' <summary>
''' Dialog to choose revision 1.1 or 2.0: loading preselects from
''' clsProjectGlobals.gstrPartRevision, and closing writes the checked choice back.
''' </summary>
Public Class frmSelectSiRev

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on any close, cancel included, so the checked option is stored even without Select.
    ''' </summary>
    Private Sub frmSelectSiRev_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.optRev1.Checked = True Then
            clsProjectGlobals.gstrPartRevision = "1.1"
        ElseIf Me.optRev2.Checked = True Then
            clsProjectGlobals.gstrPartRevision = "2.0"
        End If
    End Sub

    Private Sub frmSelectSiRev_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case clsProjectGlobals.gstrPartRevision
            Case "1.1"
                Me.optRev1.Checked = True
            ' An empty revision is preselected as 2.0.
            Case "2.0", ""
                Me.optRev2.Checked = True
        End Select
    End Sub

End Class
