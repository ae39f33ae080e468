Public Class frmErrAddInfo

    Private Sub frmErrAddInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblErrCodeAdditionalTableAdapter1.Fill(Me.DsErrors.tblErrCodeAdditional)
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblErrCodeAdditionalBindingSource

    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        ' Fires whenever a row loses focus, even unedited; Update sends every pending change in
        ' the table.
        Me.TblErrCodeAdditionalTableAdapter1.Update(Me.DsErrors.tblErrCodeAdditional)
    End Sub
End Class
