' Lets the user choose posted claim batches and either run output for them or mark them as
' removed. FillBatches loads batch numbers into ListBox1, and the user moves them into ListBox2 by
' dragging or with the transfer buttons. Button1 passes each ListBox2 batch to
' StartClaimOutput.StartClaimOutputNow and then lists the entries in the shared xCreateList.
' Button6 sets every ListBox2 batch to 'Removed' in one update. Both actions end by calling
' Button2_Click, which empties both lists and reloads them from the database.
Imports System.Data.SqlClient

Public Class frmMove2FTP

    ''' <summary>
    ''' Shared, so it outlives any one form instance. Button1_Click empties it before each run.
    ''' </summary>
    Public Shared xCreateList As ArrayList = New ArrayList

    Private Sub frmStartOutputFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FillBatches()
    End Sub
    Private Sub FillBatches()
        'Fill batches here
        Dim myDataSet As New DataSet()
        Dim sqlAdapt As New SqlClient.SqlDataAdapter("Select tBatchNo, dProcessed From  tblBatchSummary Where tStatus = 'Posted' order by nBatchNo", My.Settings.conClaims)
        sqlAdapt.Fill(myDataSet, "BatchInfo")
        For intCount As Integer = 0 To myDataSet.Tables("BatchInfo").Rows.Count - 1
            ListBox1.Items.Add(myDataSet.Tables("BatchInfo").Rows(intCount).Item("tBatchNo"))
        Next

    End Sub

    Private Sub ListBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles ListBox1.MouseDown
        ' IndexFromPoint gives -1 when the press is not over an item, so only a press on an item
        ' starts a drag.
        Dim strIndex As String = ListBox1.IndexFromPoint(e.X, e.Y).ToString
        If strIndex > -1 Then
            strItem = ListBox1.Items(ListBox1.IndexFromPoint(e.X, e.Y)).ToString
            ListBox1.DoDragDrop(strItem, DragDropEffects.Move)
        End If
    End Sub

    ''' <summary>
    ''' Set on MouseDown and read on drop; the drop adds this field rather than reading e.Data, so
    ''' it adds the item last pressed in ListBox1.
    ''' </summary>
    Public strItem As String
    Private Sub ListBox2_DragDrop(sender As Object, e As DragEventArgs) Handles ListBox2.DragDrop
        ListBox2.Items.Add(strItem)
        ListBox1.Items.Remove(strItem)
    End Sub

    Private Sub ListBox2_DragEnter(sender As Object, e As DragEventArgs) Handles ListBox2.DragEnter
        ' DoDragDrop was given a string, which supplies the Text format, so drags from ListBox1
        ' are accepted here.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ListBox2.Items.Clear()
        ListBox1.Items.Clear()
        FillBatches()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        xCreateList.Clear()
        Dim strBatch As String = String.Empty
        If ListBox2.Items.Count = 0 Then
            Exit Sub
        End If
        For intcount As Integer = 0 To ListBox2.Items.Count - 1
            strBatch = ListBox2.Items(intcount).ToString
            ' Each batch has its own Try, so a failing batch shows its message and the loop goes
            ' on to the next one.
            Try
                Me.Cursor = Cursors.WaitCursor
                StartClaimOutput.StartClaimOutputNow(strBatch)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
        Me.Cursor = Cursors.Arrow
        Dim verb As Object
        Dim strMsg As String

        If xCreateList.Count > 0 Then
            For Each verb In xCreateList
                If strMsg = "" Then
                    strMsg = verb.ToString & vbNewLine
                Else
                    strMsg = strMsg & verb.ToString & vbNewLine
                End If
            Next
            MsgBox("Output files were created for" & vbNewLine & strMsg, vbInformation)
        End If

        ' Empties both lists and reloads posted batches, so the lists match the database after the
        ' run.
        Button2_Click(sender, e)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' With nothing selected the bound is -1, which gives an empty array, and nothing is added.
        Dim itemhold(ListBox1.SelectedItems.Count - 1) As Object
        ListBox1.SelectedItems.CopyTo(itemhold, 0)
        ListBox2.Items.AddRange(itemhold)
        ' Selected items are copied, not moved, so they also stay in ListBox1.
        ListBox1.SelectedItems.Clear()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim itemhold(ListBox1.Items.Count - 1) As Object
        ListBox1.Items.CopyTo(itemhold, 0)
        ListBox2.Items.AddRange(itemhold)
        ListBox1.Items.Clear()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim index As Integer
        Dim itemhold(ListBox2.SelectedItems.Count - 1) As Object
        ListBox2.SelectedItems.CopyTo(itemhold, 0)
        ListBox1.Items.AddRange(itemhold)
        ' Removes from the highest selected index down, so earlier indices stay valid; with items
        ' 1 and 3 selected, removing 3 first leaves 1 in place.
        For intIdx As Integer = ListBox2.SelectedIndices.Count - 1 To 0 Step -1
            index = ListBox2.SelectedIndices(intIdx)
            ListBox2.Items.RemoveAt(index)
        Next
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If ListBox2.Items.Count = 0 Then
            Exit Sub
        End If
        Dim sbuilder As String = String.Empty
        For intcount As Integer = 0 To ListBox2.Items.Count - 1
            If String.IsNullOrEmpty(sbuilder) Then
                ' One numbered parameter for each item; two items give "where tBatchno = @Batch0
                ' or tBatchNo = @Batch1".
                sbuilder = "where tBatchno = @Batch" & intcount
            Else
                sbuilder = sbuilder & " or tBatchNo = @Batch" & intcount
            End If
        Next
        Dim sqlstring As String
        sqlstring = "Update tblBatchSummary set tStatus = 'Removed' " & sbuilder
        Dim sqlconn As New SqlClient.SqlConnection(My.Settings.conClaims)
        Dim sqlcomm As New SqlClient.SqlCommand(sqlstring, sqlconn)
        For intcount As Integer = 0 To ListBox2.Items.Count - 1
            sqlcomm.Parameters.AddWithValue("@Batch" & intcount, ListBox2.Items(intcount).ToString)
        Next
        Dim myanswer As MsgBoxResult
        myanswer = MsgBox("Are you sure that these batches must be marked as ---REMOVED---", vbYesNo, Me.Text)
        If myanswer = vbYes Then
            ' The connection opens only after Yes, and Finally closes it even if the update
            ' throws.
            sqlconn.Open()
            Try
                sqlcomm.ExecuteNonQuery()
            Finally
                sqlconn.Close()
            End Try
        End If
        ' Runs whatever the answer was, so the lists are reloaded even when nothing changed.
        Button2_Click(Me, Nothing)
        Me.Refresh()
    End Sub
End Class
