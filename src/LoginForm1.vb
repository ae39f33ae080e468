Imports System
Imports System.Security
Imports iToothSharedCode
Imports System.Deployment.Application

Imports System.Data.SqlClient
Imports System.Security.Cryptography
Public Class LoginForm1

    ''' <summary>
    ''' Holds whatever MNS returns for the configured connection string; Button1_Click fills it and
    ''' hands it to frmChangeDB through the form's Tag.
    ''' </summary>
    Public xConn As String

    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        Dim myPrincipal As New iTooth_Principal(My.Settings.conSTR, UsernameTextBox.Text, PasswordTextBox.Text)
        ' The password box is cleared as soon as the principal has been built, so it is empty
        ' whether or not the login succeeds.
        PasswordTextBox.Text = ""
        ' On failure the form stays open and the attempt is logged under the typed username with
        ' the action "LogAbort".
        If myPrincipal.Identity.IsAuthenticated = False Then
            MsgBox("The username and password combination is incorrect")
            LogUserAction(My.Settings.conSTR, "renleFen", UsernameTextBox.Text, "LogAbort")
            Exit Sub
        End If

        ' This must be set before My.User.Name is read below, since that name comes from the
        ' current principal.
        My.User.CurrentPrincipal = myPrincipal
        ' A new user is not logged in yet: GroupBox1 is shown and OK and Button1 are hidden, so
        ' Button2 becomes the way forward.
        If IsNewUser(My.Settings.conSTR, My.User.Name) = True Then
            GroupBox1.Visible = True
            OK.Visible = False
            Button1.Visible = False
            Exit Sub
        End If
        Dim thisVersion As String
        ' Builds show "debug" instead of a version when not network deployed.
        If My.Application.IsNetworkDeployed = True Then thisVersion = My.Application.DeployedVersion() Else thisVersion = "debug"
        LogUserAction(My.Settings.conSTR, "renleFen Ver " & thisVersion, My.User.Name, "Login")

        ' The hidden retype box is not validated as the dialog closes.
        TextBox2.CausesValidation = False
        Me.Close()


    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        ' Mono validates every box as the form closes.
        TextBox2.CausesValidation = False
        Me.Close()
        ' Cancel ends the whole application, not just this dialog.
        Application.Exit()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim thisForm As Form
        Try
            xConn = MNS(My.Settings.conSTR)
            If xConn.Length > 0 Then
                ' Splitting on "=" and taking the third piece means that, for example, "a=b;c=d"
                ' gives "d"; with fewer than two "=" the index fails and the empty Catch skips the
                ' text, but frmChangeDB still opens.
                Dim name() As String = xConn.Split("="c)
                ' Each click appends again to the About text.
                MyAbout.TextBoxDescription.Text = MyAbout.TextBoxDescription.Text & vbCrLf & "Current database connection " & vbCrLf & name(2)
            Else
                MyAbout.TextBoxDescription.Text = MyAbout.TextBoxDescription.Text & vbCrLf & "No Database connection found"
            End If
        Catch ex As Exception
        End Try
        thisForm = frmChangeDB
        thisForm.Tag = xConn
        thisForm.Show()

    End Sub

    Private Sub TextBox2_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles TextBox2.Validating

        Dim x As Integer
        x = String.Compare(TextBox1.Text, TextBox2.Text)
        ' Both checks run, so a blank first box with a filled retype box shows two messages.
        If Len(TextBox1.Text) = 0 Then
            MsgBox("The password can not be blank")
            e.Cancel = True
        End If
        ' String.Compare is case-sensitive by default, so "Abc" and "abc" do not match.
        If String.Compare(TextBox1.Text, TextBox2.Text) <> 0 Then
            MsgBox("The retyped password does not match the new password")
            e.Cancel = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The retype box is validated here too, as it may never have had the focus.
        Dim xCheck As New ComponentModel.CancelEventArgs
        TextBox2_Validating(TextBox2, xCheck)
        If xCheck.Cancel Then Exit Sub
        ' Setting NewPwd to 0 clears the new-user state in the same update as the password.
        Dim strSQL As String = "Update Users SET [Pwd] = @Pwd, NewPwd =  0 Where name = @Name"
        Dim PWord As String
        Using mConn As New SqlConnection(My.Settings.conSTR)
            Using mCmd As New SqlCommand(strSQL, mConn)
                mConn.Open()
                PWord = TextBox1.Text
                ' Only the HashSHA1 result of the new password is stored, never the typed text.
                mCmd.Parameters.AddWithValue("@Pwd", HashSHA1(PWord))
                ' The row is chosen by the name still in UsernameTextBox from the login step.
                mCmd.Parameters.AddWithValue("@Name", UsernameTextBox.Text)
                mCmd.ExecuteNonQuery()
                mConn.Close()
            End Using
        End Using
        MsgBox("Record updated New password for user " & UsernameTextBox.Text & " is " & PWord)
        Me.Close()
    End Sub
End Class
