' Shows EDI errors in three linked grids: a list of claim errors, plus header and detail error
' lists. On load, all three dataset tables are filled. Selecting a claim error filters the header
' and detail lists to its batch number, depending on the row's type. Hovering over a fixed column
' in the header or detail grid shows that row's error description in a tooltip. A context menu
' item revalidates the current batch, refills the claim and header tables, and restores the
' selection near its old position.
Imports System.Data.SqlClient
Imports iToothSharedCode.cls_iTooth

Public Class frmEDIErrors

    'Populate datagridviews with existing data
    '------------------------------------------

    Private Sub frmEDIErrors_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' All rows are loaded once, and later selections only narrow them through binding source
        ' filters, so no query runs on a selection change.
        Me.LstErrorDetailsTableAdapter.Fill(Me.DsErrors.lstErrorDetails)

        Me.LstErrorsHeaderTableAdapter.Fill(Me.DsErrors.lstErrorsHeader)

        Me.LstUnionClaimErrorsTableAdapter1.FillBySorted(Me.DsErrors.lstUnionClaimErrors)

    End Sub


    'Batch number is used to link the error with it's associated detail details
    '---------------------------------------------------------------------------

    Private Sub LstUnionClaimErrorsBindingSource_CurrentItemChanged(sender As System.Object, e As System.EventArgs) Handles LstUnionClaimErrorsBindingSource.CurrentItemChanged
        ' CurrentItemChanged can fire with no current item, for example when the list is empty,
        ' and reading the row would then fail.
        If LstUnionClaimErrorsBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        Dim strBatchNo As String
        Dim strType As String

        strBatchNo = LstUnionClaimErrorsBindingSource.Current.row.item("txtBatchNo")
        strType = LstUnionClaimErrorsBindingSource.Current.row.item("txtType")

        ' A Header row filters both grids to its batch. Any other type empties the header grid by
        ' matching an empty batch number. The detail filter changes only for Header or Detail, so
        ' other types keep the previous detail filter.
        If strType = "Header" Then
            LstErrorsHeaderBindingSource.Filter = "txtBatchNo = '" + strBatchNo + "'"
            LstErrorDetailsBindingSource.Filter = "txtBatchNo = '" + strBatchNo + "'"
        Else
            LstErrorsHeaderBindingSource.Filter = "txtBatchNo = ''"
        End If

        If strType = "Detail" Then
            LstErrorDetailsBindingSource.Filter = "txtBatchNo = '" + strBatchNo + "'"
        End If

    End Sub


    'Mouse over event for Header datagridview
    '-----------------------------------------

    Private Sub DataGridView2_CellMouseEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellMouseEnter
        ' The hit test uses the live mouse position in grid coordinates, while the tooltip needs
        ' form coordinates because it is shown relative to the form.
        Dim cp As Point = DataGridView2.PointToClient(Control.MousePosition)
        Dim cps As Point = Me.PointToClient(Cursor.Position)

        Dim t As System.Windows.Forms.DataGridView.HitTestInfo = DataGridView2.HitTest(cp.X, cp.Y)

        ' RowIndex -1 is the column header row, so only data cells in column 5 show the tooltip,
        ' for 2000 ms.
        If t.ColumnIndex = 5 And t.RowIndex > -1 Then
            ToolTip1.Show(MNS(DataGridView2.Rows(t.RowIndex).Cells("TxtErrDescDataGridViewTextBoxColumn").Value), Me, cps, 2000)
        End If
    End Sub


    'Mouse over event for Detail datagridview
    '-----------------------------------------

    Private Sub DataGridView3_CellMouseEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellMouseEnter
        Dim cp As Point = DataGridView3.PointToClient(Control.MousePosition)
        Dim cps As Point = Me.PointToClient(Cursor.Position)

        Dim t As System.Windows.Forms.DataGridView.HitTestInfo = DataGridView3.HitTest(cp.X, cp.Y)

        ' Same as the header grid, but the description sits in column 6 here.
        If t.ColumnIndex = 6 And t.RowIndex > -1 Then
            ToolTip1.Show(MNS(DataGridView3.Rows(t.RowIndex).Cells("TxtErrDescDataGridViewTextBoxColumn1").Value), Me, cps, 2000)
        End If
    End Sub


    'Revalidate the selected batch
    '------------------------------
    Private Sub ctmTS_RevalidateBatch_Click(sender As System.Object, e As System.EventArgs) Handles ctmTS_RevalidateBatch.Click
        Dim strBatchNo As String
        Dim intCurPos As Integer

        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' The position is saved before refilling, because Fill replaces the rows the binding
        ' source points at.
        intCurPos = LstUnionClaimErrorsBindingSource.Position

        strBatchNo = DataGridView1.CurrentRow.Cells("TxtBatchNoDataGridViewTextBoxColumn").Value

        CheckHeaderErr("", strBatchNo, True)

        Me.LstUnionClaimErrorsTableAdapter1.FillBySorted(Me.DsErrors.lstUnionClaimErrors)
        Me.LstErrorsHeaderTableAdapter.Fill(DsErrors.lstErrorsHeader)

        ' If the saved position was 7 and the refill leaves 5 rows, row 4 is selected; with no
        ' rows the position becomes -1 and the selection is skipped.
        If intCurPos >= LstUnionClaimErrorsBindingSource.Count Then
            intCurPos = LstUnionClaimErrorsBindingSource.Count - 1
        End If
        If intCurPos >= 0 Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Item(0, intCurPos)
        End If
        ' Forces the header grid to repaint after its table was refilled.
        Me.DataGridView2.Invalidate()

    End Sub

End Class
