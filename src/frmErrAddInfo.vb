Public Class frmErrAddInfo
    Private NewRow As GridNewRow

    Private Sub frmErrAddInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblErrCodeAdditionalTableAdapter1.Fill(Me.DsErrors.tblErrCodeAdditional)
        ' The table takes rows unchecked; the database's refusal is shown as they are saved.
        Me.DsErrors.EnforceConstraints = False
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblErrCodeAdditionalBindingSource
        NewRow = New GridNewRow(Me.DataGridView1, Me.TblErrCodeAdditionalBindingSource)

    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        ' Fires whenever a row loses focus, even unedited; Update sends every pending change in
        ' the table.
        SaveRows()
    End Sub

    Private Sub TblErrCodeAdditionalBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblErrCodeAdditionalBindingSource.PositionChanged
        ' Mono's grid raises no RowValidated: the row that was left is saved once the move is done.
        If Me.IsHandleCreated Then Me.BeginInvoke(New MethodInvoker(AddressOf SaveRows))
    End Sub

    ' Set while a refused save is shown: the moves the message brings save nothing new.
    Private Refused As Boolean

    Private Sub SaveRows()
        If Refused Then Exit Sub
        Try
            Me.TblErrCodeAdditionalTableAdapter1.Update(Me.DsErrors.tblErrCodeAdditional)
        Catch ex As SqlClient.SqlException
            Refused = True
            MsgBox(ex.Message)
            Refused = False
            Me.DataGridView1.Focus()
        End Try
    End Sub

    Private Sub frmErrAddInfo_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The row still being edited is saved as the form closes.
        Me.DataGridView1.EndEdit()
        NewRow.EndEdit()
        SaveRows()
    End Sub
End Class
