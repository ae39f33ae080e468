Public Class diaTestEmail

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' SelectedValue holds the chosen row's id column; with no settings rows it is Nothing,
            ' and CInt turns that into 0.
            xType = CInt(ComboBox1.SelectedValue)
            xBody = RichTextBox1.Text
            xTo = TextBox1.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub diaTestEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the table the combo box is bound to, clearing any earlier rows first.
        Me.TblEmailSettingsTableAdapter1.Fill(Me.DsEmail.tblEmailSettings)
        ' Bound after the fill: Mono's combo box, bound to the empty table, shows the first type
        ' without selecting it.
        Me.ComboBox1.DataSource = Me.TblEmailSettingsBindingSource
    End Sub
End Class
