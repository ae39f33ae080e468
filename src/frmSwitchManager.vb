Public Class frmSwitchManager

    Private Sub frmSwitchManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSwitchInfoTableAdapter1.Fill(Me.DsEmail.tblSwitchInfo)
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblSwitchInfoBindingSource
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.TblSwitchInfoBindingSource.EndEdit()
        Me.TblSwitchInfoTableAdapter1.Update(Me.DsEmail.tblSwitchInfo)
        MsgBox("Changes saved")
    End Sub
End Class
