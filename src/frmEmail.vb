Public Class frmEmail
    Private NewRow As GridNewRow

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblEmailSettingsTableAdapter1.Fill(Me.DsEmail.tblEmailSettings)
        ' The table takes rows unchecked; the database's refusal is shown as they are saved.
        Me.DsEmail.EnforceConstraints = False
        ' Bound after the fill: Mono's grid, bound to the empty table, starts a new row while it fills.
        Me.DataGridView1.DataSource = Me.TblEmailSettingsBindingSource
        NewRow = New GridNewRow(Me.DataGridView1, Me.TblEmailSettingsBindingSource)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        NewRow.Save(Sub() Me.TblEmailSettingsTableAdapter1.Update(Me.DsEmail.tblEmailSettings))
    End Sub
End Class
