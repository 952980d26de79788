<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadDataFile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoadDataFile))
        Me.cmdWriteCSV = New System.Windows.Forms.Button()
        Me.grdLoadFile = New System.Windows.Forms.DataGridView()
        Me.cmdLoadFile = New System.Windows.Forms.Button()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.cmdReadFromPart = New System.Windows.Forms.Button()
        Me.cmdInsertRow = New System.Windows.Forms.Button()
        Me.cmdDeleteRow = New System.Windows.Forms.Button()
        Me.cmdSaveFile = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optFormatPDM = New System.Windows.Forms.RadioButton()
        Me.optFormatTXT = New System.Windows.Forms.RadioButton()
        Me.optFormatXML = New System.Windows.Forms.RadioButton()
        Me.optFormatCSV = New System.Windows.Forms.RadioButton()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.grdLoadDataPDM = New System.Windows.Forms.DataGridView()
        Me.grpSplitSelect = New System.Windows.Forms.GroupBox()
        Me.chkSplit8 = New System.Windows.Forms.CheckBox()
        Me.chkSplit7 = New System.Windows.Forms.CheckBox()
        Me.chkSplit6 = New System.Windows.Forms.CheckBox()
        Me.chkSplit5 = New System.Windows.Forms.CheckBox()
        Me.chkSplit4 = New System.Windows.Forms.CheckBox()
        Me.chkSplit3 = New System.Windows.Forms.CheckBox()
        Me.chkSplit2 = New System.Windows.Forms.CheckBox()
        CType(Me.grdLoadFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdLoadDataPDM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSplitSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdWriteCSV
        '
        Me.cmdWriteCSV.Location = New System.Drawing.Point(2, 283)
        Me.cmdWriteCSV.Name = "cmdWriteCSV"
        Me.cmdWriteCSV.Size = New System.Drawing.Size(98, 41)
        Me.cmdWriteCSV.TabIndex = 114
        Me.cmdWriteCSV.Text = "Write To Part"
        Me.cmdWriteCSV.UseVisualStyleBackColor = True
        '
        'grdLoadFile
        '
        Me.grdLoadFile.AllowUserToDeleteRows = False
        Me.grdLoadFile.AllowUserToOrderColumns = True
        Me.grdLoadFile.AllowUserToResizeRows = False
        Me.grdLoadFile.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdLoadFile.Location = New System.Drawing.Point(136, 23)
        Me.grdLoadFile.Name = "grdLoadFile"
        Me.grdLoadFile.RowHeadersVisible = False
        Me.grdLoadFile.Size = New System.Drawing.Size(297, 656)
        Me.grdLoadFile.TabIndex = 113
        '
        'cmdLoadFile
        '
        Me.cmdLoadFile.Location = New System.Drawing.Point(18, 115)
        Me.cmdLoadFile.Name = "cmdLoadFile"
        Me.cmdLoadFile.Size = New System.Drawing.Size(86, 41)
        Me.cmdLoadFile.TabIndex = 115
        Me.cmdLoadFile.Text = "Load File"
        Me.cmdLoadFile.UseVisualStyleBackColor = True
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(11, 686)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(278, 26)
        Me.lblNotes.TabIndex = 116
        Me.lblNotes.Text = "Only Reg_Write_ExtL1 commands are supported" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delays can be included by using the Delay_mS command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmdReadFromPart
        '
        Me.cmdReadFromPart.Location = New System.Drawing.Point(2, 333)
        Me.cmdReadFromPart.Name = "cmdReadFromPart"
        Me.cmdReadFromPart.Size = New System.Drawing.Size(98, 41)
        Me.cmdReadFromPart.TabIndex = 117
        Me.cmdReadFromPart.Text = "Read From Part"
        Me.cmdReadFromPart.UseVisualStyleBackColor = True
        '
        'cmdInsertRow
        '
        Me.cmdInsertRow.Location = New System.Drawing.Point(6, 651)
        Me.cmdInsertRow.Name = "cmdInsertRow"
        Me.cmdInsertRow.Size = New System.Drawing.Size(98, 28)
        Me.cmdInsertRow.TabIndex = 118
        Me.cmdInsertRow.Text = "Insert Row"
        Me.cmdInsertRow.UseVisualStyleBackColor = True
        '
        'cmdDeleteRow
        '
        Me.cmdDeleteRow.Location = New System.Drawing.Point(6, 617)
        Me.cmdDeleteRow.Name = "cmdDeleteRow"
        Me.cmdDeleteRow.Size = New System.Drawing.Size(98, 28)
        Me.cmdDeleteRow.TabIndex = 119
        Me.cmdDeleteRow.Text = "Delete Row"
        Me.cmdDeleteRow.UseVisualStyleBackColor = True
        '
        'cmdSaveFile
        '
        Me.cmdSaveFile.Location = New System.Drawing.Point(6, 194)
        Me.cmdSaveFile.Name = "cmdSaveFile"
        Me.cmdSaveFile.Size = New System.Drawing.Size(98, 41)
        Me.cmdSaveFile.TabIndex = 120
        Me.cmdSaveFile.Text = "Save File"
        Me.cmdSaveFile.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optFormatPDM)
        Me.GroupBox1.Controls.Add(Me.optFormatTXT)
        Me.GroupBox1.Controls.Add(Me.optFormatXML)
        Me.GroupBox1.Controls.Add(Me.optFormatCSV)
        Me.GroupBox1.Controls.Add(Me.cmdLoadFile)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(110, 170)
        Me.GroupBox1.TabIndex = 121
        Me.GroupBox1.TabStop = False
        '
        'optFormatPDM
        '
        Me.optFormatPDM.AutoSize = True
        Me.optFormatPDM.Location = New System.Drawing.Point(32, 88)
        Me.optFormatPDM.Name = "optFormatPDM"
        Me.optFormatPDM.Size = New System.Drawing.Size(52, 17)
        Me.optFormatPDM.TabIndex = 124
        Me.optFormatPDM.Text = "CSV2"
        Me.optFormatPDM.UseVisualStyleBackColor = True
        '
        'optFormatTXT
        '
        Me.optFormatTXT.AutoSize = True
        Me.optFormatTXT.Location = New System.Drawing.Point(32, 65)
        Me.optFormatTXT.Name = "optFormatTXT"
        Me.optFormatTXT.Size = New System.Drawing.Size(46, 17)
        Me.optFormatTXT.TabIndex = 123
        Me.optFormatTXT.Text = "TXT"
        Me.optFormatTXT.UseVisualStyleBackColor = True
        '
        'optFormatXML
        '
        Me.optFormatXML.AutoSize = True
        Me.optFormatXML.Location = New System.Drawing.Point(32, 42)
        Me.optFormatXML.Name = "optFormatXML"
        Me.optFormatXML.Size = New System.Drawing.Size(47, 17)
        Me.optFormatXML.TabIndex = 122
        Me.optFormatXML.Text = "XML"
        Me.optFormatXML.UseVisualStyleBackColor = True
        '
        'optFormatCSV
        '
        Me.optFormatCSV.AutoSize = True
        Me.optFormatCSV.Checked = True
        Me.optFormatCSV.Location = New System.Drawing.Point(32, 19)
        Me.optFormatCSV.Name = "optFormatCSV"
        Me.optFormatCSV.Size = New System.Drawing.Size(46, 17)
        Me.optFormatCSV.TabIndex = 121
        Me.optFormatCSV.TabStop = True
        Me.optFormatCSV.Text = "CSV"
        Me.optFormatCSV.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 715)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(415, 18)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 122
        '
        'grdLoadDataPDM
        '
        Me.grdLoadDataPDM.AllowUserToDeleteRows = False
        Me.grdLoadDataPDM.AllowUserToOrderColumns = True
        Me.grdLoadDataPDM.AllowUserToResizeRows = False
        Me.grdLoadDataPDM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdLoadDataPDM.Location = New System.Drawing.Point(209, 23)
        Me.grdLoadDataPDM.Name = "grdLoadDataPDM"
        Me.grdLoadDataPDM.RowHeadersVisible = False
        Me.grdLoadDataPDM.Size = New System.Drawing.Size(398, 656)
        Me.grdLoadDataPDM.TabIndex = 123
        Me.grdLoadDataPDM.Visible = False
        '
        'grpSplitSelect
        '
        Me.grpSplitSelect.Controls.Add(Me.chkSplit8)
        Me.grpSplitSelect.Controls.Add(Me.chkSplit7)
        Me.grpSplitSelect.Controls.Add(Me.chkSplit6)
        Me.grpSplitSelect.Controls.Add(Me.chkSplit5)
        Me.grpSplitSelect.Controls.Add(Me.chkSplit4)
        Me.grpSplitSelect.Controls.Add(Me.chkSplit3)
        Me.grpSplitSelect.Controls.Add(Me.chkSplit2)
        Me.grpSplitSelect.Location = New System.Drawing.Point(3, 393)
        Me.grpSplitSelect.Name = "grpSplitSelect"
        Me.grpSplitSelect.Size = New System.Drawing.Size(125, 204)
        Me.grpSplitSelect.TabIndex = 124
        Me.grpSplitSelect.TabStop = False
        Me.grpSplitSelect.Text = "Split into 1-byte commands"
        Me.grpSplitSelect.Visible = False
        '
        'chkSplit8
        '
        Me.chkSplit8.AutoSize = True
        Me.chkSplit8.Location = New System.Drawing.Point(12, 172)
        Me.chkSplit8.Name = "chkSplit8"
        Me.chkSplit8.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit8.TabIndex = 6
        Me.chkSplit8.Text = "Reg_Write_ExtL8"
        Me.chkSplit8.UseVisualStyleBackColor = True
        '
        'chkSplit7
        '
        Me.chkSplit7.AutoSize = True
        Me.chkSplit7.Location = New System.Drawing.Point(12, 149)
        Me.chkSplit7.Name = "chkSplit7"
        Me.chkSplit7.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit7.TabIndex = 5
        Me.chkSplit7.Text = "Reg_Write_ExtL7"
        Me.chkSplit7.UseVisualStyleBackColor = True
        '
        'chkSplit6
        '
        Me.chkSplit6.AutoSize = True
        Me.chkSplit6.Location = New System.Drawing.Point(12, 126)
        Me.chkSplit6.Name = "chkSplit6"
        Me.chkSplit6.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit6.TabIndex = 4
        Me.chkSplit6.Text = "Reg_Write_ExtL6"
        Me.chkSplit6.UseVisualStyleBackColor = True
        '
        'chkSplit5
        '
        Me.chkSplit5.AutoSize = True
        Me.chkSplit5.Location = New System.Drawing.Point(12, 103)
        Me.chkSplit5.Name = "chkSplit5"
        Me.chkSplit5.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit5.TabIndex = 3
        Me.chkSplit5.Text = "Reg_Write_ExtL5"
        Me.chkSplit5.UseVisualStyleBackColor = True
        '
        'chkSplit4
        '
        Me.chkSplit4.AutoSize = True
        Me.chkSplit4.Location = New System.Drawing.Point(12, 80)
        Me.chkSplit4.Name = "chkSplit4"
        Me.chkSplit4.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit4.TabIndex = 2
        Me.chkSplit4.Text = "Reg_Write_ExtL4"
        Me.chkSplit4.UseVisualStyleBackColor = True
        '
        'chkSplit3
        '
        Me.chkSplit3.AutoSize = True
        Me.chkSplit3.Location = New System.Drawing.Point(12, 57)
        Me.chkSplit3.Name = "chkSplit3"
        Me.chkSplit3.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit3.TabIndex = 1
        Me.chkSplit3.Text = "Reg_Write_ExtL3"
        Me.chkSplit3.UseVisualStyleBackColor = True
        '
        'chkSplit2
        '
        Me.chkSplit2.AutoSize = True
        Me.chkSplit2.Location = New System.Drawing.Point(12, 34)
        Me.chkSplit2.Name = "chkSplit2"
        Me.chkSplit2.Size = New System.Drawing.Size(110, 17)
        Me.chkSplit2.TabIndex = 0
        Me.chkSplit2.Text = "Reg_Write_ExtL2"
        Me.chkSplit2.UseVisualStyleBackColor = True
        '
        'frmLoadDataFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 735)
        Me.Controls.Add(Me.grpSplitSelect)
        Me.Controls.Add(Me.grdLoadDataPDM)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdDeleteRow)
        Me.Controls.Add(Me.cmdSaveFile)
        Me.Controls.Add(Me.cmdInsertRow)
        Me.Controls.Add(Me.cmdReadFromPart)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.cmdWriteCSV)
        Me.Controls.Add(Me.grdLoadFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLoadDataFile"
        Me.Text = "Load Data File"
        CType(Me.grdLoadFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdLoadDataPDM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSplitSelect.ResumeLayout(False)
        Me.grpSplitSelect.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdWriteCSV As System.Windows.Forms.Button
    Friend WithEvents grdLoadFile As System.Windows.Forms.DataGridView
    Friend WithEvents cmdLoadFile As System.Windows.Forms.Button
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents cmdReadFromPart As System.Windows.Forms.Button
    Friend WithEvents cmdInsertRow As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteRow As System.Windows.Forms.Button
    Friend WithEvents cmdSaveFile As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optFormatTXT As System.Windows.Forms.RadioButton
    Friend WithEvents optFormatXML As System.Windows.Forms.RadioButton
    Friend WithEvents optFormatCSV As System.Windows.Forms.RadioButton
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents optFormatPDM As System.Windows.Forms.RadioButton
    Friend WithEvents grdLoadDataPDM As System.Windows.Forms.DataGridView
    Friend WithEvents grpSplitSelect As System.Windows.Forms.GroupBox
    Friend WithEvents chkSplit8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSplit7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSplit6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSplit5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSplit4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSplit3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSplit2 As System.Windows.Forms.CheckBox
End Class
