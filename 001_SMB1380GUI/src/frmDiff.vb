''' <summary>
''' Shows a two-file comparison in two details list views, one with every row and one with only the
''' differing rows, under caller-supplied column headers. The constructor stores the paths and
''' headers. The Load handler then sets up both views and fills each one through PopulateListView.
''' </summary>
Public Class frmDiff

    Dim _strFile1 As String
    Dim _strFile2 As String
    Dim _strCol1Text As String
    Dim _strCol2Text As String

    Public Sub New(ByVal strFile1 As String, ByVal strFile2 As String, ByVal strCol1Text As String, _
                   ByVal strCol2Text As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _strFile1 = strFile1
        _strFile2 = strFile2
        _strCol1Text = strCol1Text
        _strCol2Text = strCol2Text

    End Sub
    Private Sub frmDiff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        lvwAll.View = View.Details
        lvwAll.Columns.Clear()
        ' The first header sits over strLine1, which clsCompareFiles takes from the longer file,
        ' so it names file 1 only when file 1 is at least as long.
        lvwAll.Columns.Add(_strCol1Text)
        lvwAll.Columns.Add(_strCol2Text)

        lvwDiffOnly.View = View.Details
        lvwDiffOnly.Columns.Clear()
        lvwDiffOnly.Columns.Add(_strCol1Text)
        lvwDiffOnly.Columns.Add(_strCol2Text)

        lvwAll.Items.Clear()
        PopulateListView(False)

        lvwAll.AutoResizeColumn(0, System.Windows.Forms.ColumnHeaderAutoResizeStyle.ColumnContent)
        lvwAll.AutoResizeColumn(1, System.Windows.Forms.ColumnHeaderAutoResizeStyle.ColumnContent)

        lvwDiffOnly.Items.Clear()
        PopulateListView(True)

        lvwDiffOnly.AutoResizeColumn(0, System.Windows.Forms.ColumnHeaderAutoResizeStyle.ColumnContent)
        lvwDiffOnly.AutoResizeColumn(1, System.Windows.Forms.ColumnHeaderAutoResizeStyle.ColumnContent)

    End Sub

    Private Sub PopulateListView(ByVal blnDiffOnly As Boolean)
        ' A new comparison is built on each call, so Load reads both files twice, and any message
        ' box from the comparison appears once per view.
        Dim File As New clsCompareFiles(_strFile1, _strFile2)
        Dim lstAll As List(Of clsCompareFiles.CompareLines)
        Dim lstDiff As List(Of clsCompareFiles.CompareLines)

        lstAll = File.GetAll
        ' No rows means an invalid path, a read failure, or two empty files.
        If lstAll.Count = 0 Then Exit Sub
        Dim Temp As clsCompareFiles.CompareLines = lstAll(0)

        If Temp.strLine1 <> "Error" Then
            lstDiff = File.GetDiff

            If blnDiffOnly = False Then
                For Each p In lstAll
                    Dim item As New ListViewItem(p.strLine1)
                    item.SubItems.Add(p.strLine2)
                    If p.blnDiff = True Then
                        item.ForeColor = Color.Red
                    End If
                    lvwAll.Items.Add(item)
                Next
            Else
                For Each p In lstDiff
                    Dim item As New ListViewItem(p.strLine1)
                    item.SubItems.Add(p.strLine2)
                    ' Every row in the diff list is flagged, so all of them are drawn in red.
                    If p.blnDiff = True Then
                        item.ForeColor = Color.Red
                    End If
                    lvwDiffOnly.Items.Add(item)
                Next
            End If

        End If

    End Sub

End Class
