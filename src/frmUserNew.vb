''' <summary>
''' Adds a user, or changes an existing one when the form's Tag is "edit". In edit mode the user
''' list is loaded into a fixed drop-down, and picking a user shows that user's stored role. Save
''' checks that the name and password are filled in. It then writes the hashed password and the role
''' through a parameterised insert or update, and flags the user to change the password at the next
''' login.
''' </summary>
Public Class frmUserNew

    Private Sub frmUserNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any other Tag, an empty one included, opens the form in add mode, where ComboBox1 takes
        ' a typed name.
        If Me.Tag = "edit" Then
            Me.Text = "Change User Details"
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter("Select name, Role from Users order by name", My.Settings.conSTR)
            da.Fill(ds, "Users")
            ComboBox1.DataSource = ds.Tables("Users")
            ' ComboBox1.Text then shows the user's name, and Save uses it as the key in the Where
            ' clause.
            ComboBox1.DisplayMember = "name"
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The picked user's current role is shown, so changing only the password keeps it.
        Dim row As DataRowView = TryCast(ComboBox1.SelectedItem, DataRowView)
        ' Val gives 0 for text that is not a number, so an empty role shows 0. The NumericUpDown
        ' throws if the value falls outside its Minimum and Maximum.
        If row IsNot Nothing Then NumericUpDown1.Value = CInt(Val(row("Role").ToString))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Len(ComboBox1.Text) = 0 Or Len(TextBox1.Text) = 0 Then
            MsgBox("The user name and the password can not be blank")
            Exit Sub
        End If
        Dim strSQL As String
        ' NewPwd = 1 makes the user choose a new password at the next login.
        If Me.Tag = "edit" Then
            strSQL = "Update Users SET [Pwd] = @Pwd, NewPwd = 1, Role = @Role Where name = @Name"
        Else
            strSQL = "Insert into Users (name, Pwd, NewPwd, Role) Values (@Name, @Pwd, 1, @Role)"
        End If
        Dim mConn As New SqlClient.SqlConnection(My.Settings.conSTR)
        Dim mCmd As New SqlClient.SqlCommand(strSQL, mConn)
        mCmd.Parameters.AddWithValue("@Name", ComboBox1.Text)
        ' Only the HashSHA1 result of the typed password is stored, never the text itself.
        mCmd.Parameters.AddWithValue("@Pwd", iToothSharedCode.Security.HashSHA1(TextBox1.Text))
        ' CInt rounds the control's value, and the role is sent as its text. For example, 3 is
        ' sent as "3".
        mCmd.Parameters.AddWithValue("@Role", CInt(NumericUpDown1.Value).ToString)
        mConn.Open()
        mCmd.ExecuteNonQuery()
        mConn.Close()
        MsgBox("User " & ComboBox1.Text & " saved; the password must be changed at the next login")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
