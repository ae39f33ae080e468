Public Class frmErrAddInfo
    Private NewRow As GridNewRow

    Private Sub frmErrAddInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblErrCodeAdditionalTableAdapter1.Fill(Me.DsErrors.tblErrCodeAdditional)
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblErrCodeAdditionalBindingSource
        NewRow = New GridNewRow(Me.DataGridView1, Me.TblErrCodeAdditionalBindingSource)

    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        ' Fires whenever a row loses focus, even unedited; Update sends every pending change in
        ' the table.
        Me.TblErrCodeAdditionalTableAdapter1.Update(Me.DsErrors.tblErrCodeAdditional)
    End Sub

    Private Sub TblErrCodeAdditionalBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblErrCodeAdditionalBindingSource.PositionChanged
        ' Mono's grid raises no RowValidated: the row that was left is saved once the move is done.
        If Me.IsHandleCreated Then Me.BeginInvoke(New MethodInvoker(AddressOf SaveRows))
    End Sub

    Private Sub SaveRows()
        Me.TblErrCodeAdditionalTableAdapter1.Update(Me.DsErrors.tblErrCodeAdditional)
    End Sub

    Private Sub frmErrAddInfo_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The row still being edited is saved as the form closes.
        Me.DataGridView1.EndEdit()
        NewRow.EndEdit()
        Me.TblErrCodeAdditionalTableAdapter1.Update(Me.DsErrors.tblErrCodeAdditional)
    End Sub
End Class
