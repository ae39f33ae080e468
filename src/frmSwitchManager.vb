Public Class frmSwitchManager
    Private NewRow As GridNewRow

    Private Sub frmSwitchManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSwitchInfoTableAdapter1.Fill(Me.DsEmail.tblSwitchInfo)
        ' The table takes rows unchecked; the database's refusal is shown as they are saved.
        Me.DsEmail.EnforceConstraints = False
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblSwitchInfoBindingSource
        NewRow = New GridNewRow(Me.DataGridView1, Me.TblSwitchInfoBindingSource)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        NewRow.Save(Sub() Me.TblSwitchInfoTableAdapter1.Update(Me.DsEmail.tblSwitchInfo))
    End Sub
End Class
