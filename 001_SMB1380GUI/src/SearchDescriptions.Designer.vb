<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchDescriptions
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboSearch = New System.Windows.Forms.ComboBox()
        Me.lstSearch = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'cboSearch
        '
        Me.cboSearch.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cboSearch.FormattingEnabled = True
        Me.cboSearch.Location = New System.Drawing.Point(0, 138)
        Me.cboSearch.Name = "cboSearch"
        Me.cboSearch.Size = New System.Drawing.Size(369, 21)
        Me.cboSearch.Sorted = True
        Me.cboSearch.TabIndex = 94
        '
        'lstSearch
        '
        Me.lstSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSearch.ForeColor = System.Drawing.Color.Gray
        Me.lstSearch.FormattingEnabled = True
        Me.lstSearch.Location = New System.Drawing.Point(0, 0)
        Me.lstSearch.Name = "lstSearch"
        Me.lstSearch.Size = New System.Drawing.Size(369, 138)
        Me.lstSearch.TabIndex = 95
        '
        'SearchDescriptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lstSearch)
        Me.Controls.Add(Me.cboSearch)
        Me.Name = "SearchDescriptions"
        Me.Size = New System.Drawing.Size(369, 159)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboSearch As System.Windows.Forms.ComboBox
    Friend WithEvents lstSearch As System.Windows.Forms.ListBox

End Class
