Public Class frmErrAddInfo

    Private Sub frmErrAddInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblErrCodeAdditionalTableAdapter1.Fill(Me.DsErrors.tblErrCodeAdditional)

    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        ' Fires whenever a row loses focus, even unedited; Update sends every pending change in
        ' the table.
        Me.TblErrCodeAdditionalTableAdapter1.Update(Me.DsErrors.tblErrCodeAdditional)
    End Sub
End Class
