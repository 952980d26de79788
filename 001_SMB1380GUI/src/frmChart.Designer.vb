<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChart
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

            'Make the charge profile pic form current global var nothing
            clsChargerGlobals.frmChart = Nothing
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChart))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblFloat = New System.Windows.Forms.Label()
        Me.lblITerm = New System.Windows.Forms.Label()
        Me.lblPreFast = New System.Windows.Forms.Label()
        Me.lblVIn = New System.Windows.Forms.Label()
        Me.lblIBatt = New System.Windows.Forms.Label()
        Me.lblIIn = New System.Windows.Forms.Label()
        Me.lblIPre = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdSavePic = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        ChartArea8.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea8)
        Me.Chart1.Location = New System.Drawing.Point(16, 24)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(912, 584)
        Me.Chart1.TabIndex = 94
        Me.Chart1.Text = "Summit Battery Charging Algorithm"
        '
        'lblFloat
        '
        Me.lblFloat.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFloat.AutoSize = True
        Me.lblFloat.ForeColor = System.Drawing.Color.Chocolate
        Me.lblFloat.Location = New System.Drawing.Point(748, 30)
        Me.lblFloat.Name = "lblFloat"
        Me.lblFloat.Size = New System.Drawing.Size(81, 13)
        Me.lblFloat.TabIndex = 7
        Me.lblFloat.Text = "Float Voltage"
        Me.lblFloat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblITerm
        '
        Me.lblITerm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblITerm.AutoSize = True
        Me.lblITerm.ForeColor = System.Drawing.Color.Chocolate
        Me.lblITerm.Location = New System.Drawing.Point(650, 30)
        Me.lblITerm.Name = "lblITerm"
        Me.lblITerm.Size = New System.Drawing.Size(89, 13)
        Me.lblITerm.TabIndex = 2
        Me.lblITerm.Text = "Term. Current"
        Me.lblITerm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPreFast
        '
        Me.lblPreFast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPreFast.AutoSize = True
        Me.lblPreFast.ForeColor = System.Drawing.Color.Chocolate
        Me.lblPreFast.Location = New System.Drawing.Point(425, 30)
        Me.lblPreFast.Name = "lblPreFast"
        Me.lblPreFast.Size = New System.Drawing.Size(216, 13)
        Me.lblPreFast.TabIndex = 2
        Me.lblPreFast.Text = "Pre-charge to Fast-charge Threshold"
        Me.lblPreFast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVIn
        '
        Me.lblVIn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblVIn.AutoSize = True
        Me.lblVIn.ForeColor = System.Drawing.Color.Chocolate
        Me.lblVIn.Location = New System.Drawing.Point(391, 30)
        Me.lblVIn.Name = "lblVIn"
        Me.lblVIn.Size = New System.Drawing.Size(25, 13)
        Me.lblVIn.TabIndex = 2
        Me.lblVIn.Text = "Vin"
        Me.lblVIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIBatt
        '
        Me.lblIBatt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIBatt.AutoSize = True
        Me.lblIBatt.ForeColor = System.Drawing.Color.Chocolate
        Me.lblIBatt.Location = New System.Drawing.Point(131, 30)
        Me.lblIBatt.Name = "lblIBatt"
        Me.lblIBatt.Size = New System.Drawing.Size(124, 13)
        Me.lblIBatt.TabIndex = 2
        Me.lblIBatt.Text = "Fast Charge Current"
        Me.lblIBatt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIIn
        '
        Me.lblIIn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIIn.AutoSize = True
        Me.lblIIn.ForeColor = System.Drawing.Color.Chocolate
        Me.lblIIn.Location = New System.Drawing.Point(8, 30)
        Me.lblIIn.Name = "lblIIn"
        Me.lblIIn.Size = New System.Drawing.Size(112, 13)
        Me.lblIIn.TabIndex = 0
        Me.lblIIn.Text = "Max Input Current"
        Me.lblIIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIPre
        '
        Me.lblIPre.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIPre.AutoSize = True
        Me.lblIPre.ForeColor = System.Drawing.Color.Chocolate
        Me.lblIPre.Location = New System.Drawing.Point(264, 30)
        Me.lblIPre.Name = "lblIPre"
        Me.lblIPre.Size = New System.Drawing.Size(118, 13)
        Me.lblIPre.TabIndex = 3
        Me.lblIPre.Text = "Pre-charge Current"
        Me.lblIPre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Azure
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.lblIIn, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIBatt, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIPre, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVIn, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPreFast, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblITerm, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFloat, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 6, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(16, 616)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 50)
        Me.TableLayoutPanel1.TabIndex = 96
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Max. Input Current"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(131, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Fast Charge Current"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(264, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Pre-charge Current"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(391, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Vin"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(425, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(216, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Pre-charge to Fast-charge Threshold"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(650, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Term. Current"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(748, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Float Voltage"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSavePic
        '
        Me.cmdSavePic.Location = New System.Drawing.Point(856, 632)
        Me.cmdSavePic.Name = "cmdSavePic"
        Me.cmdSavePic.Size = New System.Drawing.Size(64, 23)
        Me.cmdSavePic.TabIndex = 97
        Me.cmdSavePic.Text = "Save"
        Me.cmdSavePic.UseVisualStyleBackColor = True
        '
        'frmChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(938, 668)
        Me.Controls.Add(Me.cmdSavePic)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Chart1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Summit Battery Charging Algorithm"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblFloat As System.Windows.Forms.Label
    Friend WithEvents lblITerm As System.Windows.Forms.Label
    Friend WithEvents lblPreFast As System.Windows.Forms.Label
    Friend WithEvents lblVIn As System.Windows.Forms.Label
    Friend WithEvents lblIBatt As System.Windows.Forms.Label
    Friend WithEvents lblIIn As System.Windows.Forms.Label
    Friend WithEvents lblIPre As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdSavePic As System.Windows.Forms.Button
End Class
