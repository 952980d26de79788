''' <summary>
''' Sets up and fills a two-column address/data grid from register descriptions, and also adds each
''' register to a sorted combo box. InitGrid must run before LoadGridHelper, which writes into cells
''' 0 and 1.
''' </summary>
Public Class clsUIHelper
    ''' <summary>
    ''' intRowNum must equal the grid's row count before the call, so that it points at the row
    ''' Rows.Add creates.
    ''' </summary>
    Public Sub LoadGridHelper(ByVal grd As DataGridView, ByVal cbo As ComboBox, ByVal intRowNum As Integer, ByVal br As BadgerRegister)
        With grd
            .Rows.Add()
            ' Shown as five hex digits with leading zeros, e.g. &H4400 shows as 04400.
            .Rows(intRowNum).Cells(0).Value = Hex(br.FullAddress).PadLeft(5, "0"c)
            .Rows(intRowNum).Cells(1).Value = "00"

            .Rows(intRowNum).DefaultCellStyle.BackColor = br.GridColor

        End With

        ' CInt throws OverflowException if FullAddress is outside the Integer range.
        cbo.Items.Add(New BadgerList(br.Name, CInt(br.FullAddress), ""))
        cbo.Sorted = True
    End Sub

    ''' <summary>
    ''' Clears rows but not columns, so a second call adds two more columns in front of the existing
    ''' ones.
    ''' </summary>
    Public Sub InitGrid(ByVal grd As DataGridView)
        With grd
            .Rows.Clear()
            .AutoGenerateColumns = False

            Dim grdTxtAddress As New DataGridViewTextBoxColumn
            Dim grdTxtData As New DataGridViewTextBoxColumn

            grdTxtAddress.HeaderText = "Address"
            grdTxtAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            grdTxtAddress.Width = 65
            grdTxtAddress.ReadOnly = True
            grdTxtAddress.DefaultCellStyle.ForeColor = Color.Maroon
            grdTxtAddress.SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Insert(0, grdTxtAddress)

            grdTxtData.HeaderText = "Data"
            grdTxtData.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            grdTxtData.Width = 92
            grdTxtData.SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Insert(1, grdTxtData)

            'center the grid
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
    End Sub
End Class
