Public Class frmEmail
    Private NewRow As GridNewRow

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblEmailSettingsTableAdapter1.Fill(Me.DsEmail.tblEmailSettings)
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblEmailSettingsBindingSource
        NewRow = New GridNewRow(Me.DataGridView1, Me.TblEmailSettingsBindingSource)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        NewRow.EndEdit()
        Me.TblEmailSettingsTableAdapter1.Update(Me.DsEmail.tblEmailSettings)
        NewRow.Finish()
        MsgBox("Changes saved")
        ' Mono gives the grid no focus back after the message, so the next typing would be lost.
        Me.DataGridView1.Focus()
    End Sub
End Class
