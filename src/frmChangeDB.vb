''' <summary>
''' Loads the About description and the saved connection settings into editable boxes. Button1
''' writes them back to My.Settings, saves them and closes the form, while Button2 closes the form
''' without saving.
''' </summary>
Public Class frmChangeDB

    Private Sub frmChangeDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TextBox1 is display only: Button1 never writes it back to any setting.
        TextBox1.Text = MyAbout.TextBoxDescription.Text
        TextBox2.Text = My.Settings.LocalSetting
        TextBox3.Text = My.Settings.LocalClaims
        TextBox4.Text = My.Settings.ServerSetting
        CheckBox1.Checked = My.Settings.MyLocalConn
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' MyLocalConn is set first: the PropertyChanged handler reads it when ServerSetting changes.
        My.Settings.MyLocalConn = CheckBox1.Checked
        My.Settings.LocalSetting = TextBox2.Text
        My.Settings.LocalClaims = TextBox3.Text
        My.Settings.ServerSetting = TextBox4.Text
        My.Settings.Save()
        MsgBox("The database connection settings have been saved")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
