Public Class frmSwitchManager
    Private NewRow As GridNewRow

    Private Sub frmSwitchManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSwitchInfoTableAdapter1.Fill(Me.DsEmail.tblSwitchInfo)
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblSwitchInfoBindingSource
        NewRow = New GridNewRow(Me.DataGridView1, Me.TblSwitchInfoBindingSource)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        NewRow.EndEdit()
        Me.TblSwitchInfoTableAdapter1.Update(Me.DsEmail.tblSwitchInfo)
        NewRow.Finish()
        MsgBox("Changes saved")
        ' Mono gives the grid no focus back after the message, so the next typing would be lost.
        Me.DataGridView1.Focus()
    End Sub
End Class
