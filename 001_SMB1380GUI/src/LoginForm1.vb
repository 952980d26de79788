''' <summary>
''' Checks the password typed on a login dialog. The expected password is the executing assembly's
''' name with "SMB" and "GUI" removed, followed by a suffix. A shorter form that uses only the
''' suffix's first two characters is also accepted. The comparison ignores case. OK always closes
''' with DialogResult.OK whether or not the password matched, so callers must read CheckPassword
''' after the dialog closes; Cancel clears it.
''' </summary>
Public Class LoginForm1

    Private _blnPassword As Boolean

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim strPassword As String = Reflection.Assembly.GetExecutingAssembly.GetName().Name.Replace("SMB", "")
        strPassword = strPassword.Replace("GUI", "")
        Dim strPassword2 As String = strPassword & "<password-suffix>".Substring(0, 2)
        strPassword = strPassword & "<password-suffix>"
        Dim strPass As String = PasswordTextBox.Text.ToUpper
        If strPass = strPassword.ToUpper OrElse strPass = strPassword2.ToUpper Then
            _blnPassword = True
        Else
            _blnPassword = False
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        _blnPassword = False
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Public ReadOnly Property CheckPassword() As Boolean
        Get
            Return _blnPassword
        End Get
    End Property
End Class
