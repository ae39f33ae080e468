Public Class frmEmail

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblEmailSettingsTableAdapter1.Fill(Me.DsEmail.tblEmailSettings)
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblEmailSettingsBindingSource
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.TblEmailSettingsBindingSource.EndEdit()
        Me.TblEmailSettingsTableAdapter1.Update(Me.DsEmail.tblEmailSettings)
        MsgBox("Changes saved")
    End Sub
End Class
