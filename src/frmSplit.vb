''' <summary>
''' Keeps the claim split date held in tblSplitClaim. On load, the form shows the first stored value
''' or says that claims are not split, and it disables saving when a date already exists. Button2
''' inserts the picked date as a yyyy-MM-dd string, and Button1 deletes every row to turn splitting
''' off.
''' </summary>
Public Class frmSplit
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim dtDate As Date
        Dim strDateInput

        If Date.TryParse(DateTimePicker1.Value, dtDate) Then
            ' Going through the short date string drops the time part, so only the calendar date
            ' is stored.
            dtDate = DateTimePicker1.Value.ToShortDateString
            strDateInput = Format(dtDate, "yyyy-MM-dd")
        End If
        ' A Date left unset holds this default value, so a failed parse lands here, and saving is
        ' then disabled.
        If dtDate = #12:00:00 AM# Then
            MsgBox("A date value must be entered")
            Button2.Enabled = False
            Exit Sub
        End If

        Dim sqlstring As String
        sqlstring = "Insert tblSplitClaim Values(@SplitDate)"
        Dim sqlconn As New SqlClient.SqlConnection(My.Settings.conSTR)
        Dim sqlcomm As New SqlClient.SqlCommand(sqlstring, sqlconn)
        sqlcomm.Parameters.AddWithValue("@SplitDate", strDateInput)

        sqlconn.Open()
        sqlcomm.ExecuteNonQuery()
        sqlconn.Close()
        MsgBox("Split date has been updated to " & dtDate)
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim sqlstring As String
        sqlstring = "Delete FROM tblSplitClaim"
        Dim sqlconn As New SqlClient.SqlConnection(My.Settings.conSTR)
        Dim sqlcomm As New SqlClient.SqlCommand(sqlstring, sqlconn)

        sqlconn.Open()
        sqlcomm.ExecuteNonQuery()
        sqlconn.Close()
        MsgBox("The system has been updated not to split claims")
        Me.Close()
    End Sub

    Private Sub frmSplit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Display current split date on screen
        Dim sqlstring As String
        sqlstring = "Select * from tblSplitClaim"
        Dim sqlconn As New SqlClient.SqlConnection(My.Settings.conSTR)
        Dim sqlAdapt As New SqlClient.SqlDataAdapter(sqlstring, sqlconn)
        Dim myDataSet As New DataSet()
        sqlAdapt.Fill(myDataSet, "SplitDate")

        If myDataSet.Tables("SplitDate").Rows.Count = 0 Then
            Label1.Text = "Currently the system is not splitting the claims"
            DateTimePicker1.Value = Now()
            RichTextBox1.Visible = False
            Exit Sub

        End If
        ' Adds the first column of the first row to the label's existing text.
        Label1.Text = Label1.Text & ": " & myDataSet.Tables("SplitDate").Rows(0).Item(0).ToString
        DateTimePicker1.Value = myDataSet.Tables("SplitDate").Rows(0).Item(0)
        ' Saving is disabled while a date is stored.
        Button2.Enabled = False
        RichTextBox1.Visible = True
    End Sub
End Class
