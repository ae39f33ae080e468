' Lets a user enter a practice number and a date range, shows that practice's error header rows
' with code 952 in the range, and ticks them all. Button1 then copies each ticked claim header
' from EDIClaimInput, and its tblEDILineItems rows, into new rows with batch number "Sub". Those
' copies are linked by the new header id. After the copies it runs the header, line and batch
' steps once. Originals copied without any failure get txtErrCode 'RD'. xClaimFailed is reset per
' claim and set by either copy routine, so it decides which originals are marked.
Imports System.Data.SqlClient
Public Class frmResubmit

    ''' <summary>
    ''' IDs from colID of the ticked rows, in grid order; cleared and refilled on each Button1
    ''' click, so indexes 0 to xRows-1 match the ticked count.
    ''' </summary>
    Dim xRePostArray As New ArrayList

    ''' <summary>
    ''' Set when the claim being copied fails in its header or line items.
    ''' </summary>
    Private xClaimFailed As Boolean

    ''' <summary>
    ''' The low four bits of WParam are masked off for system commands, e.g. &amp;HF062 And
    ''' &amp;HFFF0 gives &amp;HF060. On close, TextBox1 stops raising Validating, so a rejected
    ''' practice number cannot cancel the close.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.WParam.ToInt64() And &HFFF0
            Case &HF060 ' SC_CLOSE 
                Me.TextBox1.CausesValidation = False
        End Select
        MyBase.WndProc(m)
    End Sub


    Private Sub frmResubmit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The range starts four calendar months back; DateAdd clamps the day, so a 31st becomes
        ' the last day of a shorter month.
        DateTimePicker1.Value = DateAdd(DateInterval.Month, -4, Now())
        ComboBox1.SelectedIndex = 0
        TextBox1.Focus()
    End Sub


    ''' <summary>
    ''' IsNumeric of an empty string is already False, so the null check adds nothing new. A
    ''' registered practice reloads the whole error header table before filtering. A rejected one
    ''' cancels leaving the box.
    ''' </summary>
    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        If Not IsNumeric(TextBox1.Text) Or String.IsNullOrEmpty(TextBox1.Text) Then
            MsgBox("Practice number must be numerical")
            e.Cancel = True
        Else
            If ValidatePractice(TextBox1.Text) Then
                Me.LstErrorsHeaderTableAdapter.Fill(Me.DsErrors.lstErrorsHeader)
                Dim xDate1 As String = DateTimePicker1.Value.ToLongDateString
                Dim xDate2 As String = DateTimePicker2.Value.ToLongDateString
                Try
                    ' ToLongDateString drops the time, so each bound is the start of its day and
                    ' both ends are inclusive.
                    Me.LstErrorsHeaderBindingSource.Filter = "NAD_SupplierNo = '" & TextBox1.Text & "' and txtErrCode = '952' and Msg_Date >= '" & xDate1 & "' and Msg_Date <= '" & xDate2 & "'"
                    Me.LstErrorsHeaderBindingSource.Sort = "Msg_Date"
                    SelectAll()
                Catch ex As Exception
                    MsgBox("Could not filter the list - " & ex.Message)
                End Try
            Else
                MsgBox("Practice number is not registered in the database")
                e.Cancel = True
                ' Matches only rows whose supplier number is that literal text, which normally
                ' leaves the grid empty while the input is rejected.
                Me.LstErrorsHeaderBindingSource.Filter = "NAD_SupplierNo = 'EmptyPlease'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the practice box but with no practice check; errors are swallowed, so leaving
    ''' the picker is never blocked.
    ''' </summary>
    Private Sub DateTimePicker1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DateTimePicker1.Validating
        Me.LstErrorsHeaderTableAdapter.Fill(Me.DsErrors.lstErrorsHeader)
        Try
            Dim xDate As Date = DateTimePicker1.Value
            Dim xDate1 As String = xDate.ToLongDateString
            Dim xDate2 As String
            xDate = DateTimePicker2.Value
            xDate2 = xDate.ToLongDateString
            Me.LstErrorsHeaderBindingSource.Filter = "NAD_SupplierNo = '" & TextBox1.Text & "' and txtErrCode = '952' and Msg_Date >= '" & xDate1 & "' and Msg_Date <= '" & xDate2 & "'"
            Me.LstErrorsHeaderBindingSource.Sort = "Msg_Date"
            SelectAll()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Both pickers rebuild the filter from both current values, so the order in which the dates
    ''' are edited does not matter.
    ''' </summary>
    Private Sub DateTimePicker2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DateTimePicker2.Validating
        Me.LstErrorsHeaderTableAdapter.Fill(Me.DsErrors.lstErrorsHeader)
        Try
            Dim xDate As Date = DateTimePicker1.Value
            Dim xDate1 As String = xDate.ToLongDateString
            Dim xDate2 As String
            xDate = DateTimePicker2.Value
            xDate2 = xDate.ToLongDateString
            Me.LstErrorsHeaderBindingSource.Filter = "NAD_SupplierNo = '" & TextBox1.Text & "' and txtErrCode = '952' and Msg_Date >= '" & xDate1 & "' and Msg_Date <= '" & xDate2 & "'"
            Me.LstErrorsHeaderBindingSource.Sort = "Msg_Date"
            SelectAll()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' True, which Button1_Click's test for -1 takes as ticked. Every row left by the filter
    ''' gets ticked.
    ''' </summary>
    Private Sub SelectAll()
        ' Mono's grid keeps the rows it showed before the filter changed until the bindings are reset.
        Me.LstErrorsHeaderBindingSource.ResetBindings(False)
        Dim xRows As Integer = Me.DataGridView1.Rows.Count
        ' Off the tick column: the current tick box would write its old edit value back as it is left.
        If Me.DataGridView1.CurrentRow IsNot Nothing Then Me.DataGridView1.CurrentCell = Me.DataGridView1.CurrentRow.Cells(1)
        ' Ticks every row the filter currently shows; rows hidden by the filter are not touched.
        For Each xRow As DataGridViewRow In Me.DataGridView1.Rows
            xRow.Cells(0).Value = True
        Next
    End Sub
    ''' <summary>
    ''' A practice counts as registered when bdQuickFind returns a non-empty string; any exception
    ''' counts as not registered.
    ''' </summary>
    Private Function ValidatePractice(ByVal xPrac As Integer) As Boolean
        Try
            Dim xFind As String
            xFind = bdQuickFind(My.Settings.conClaims, "nPracNo", CStr(xPrac), "tblMHCP", "", "", Nothing, Nothing)
            If String.IsNullOrEmpty(xFind) Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Two passes: one counts ticked rows to refuse an empty selection, the next gathers their IDs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim xRows As Integer = Me.DataGridView1.Rows.Count
        If xRows = 0 Then
            MsgBox("No rows to validate and repost")
        Else
            xRows = 0
            For Each xRow As DataGridViewRow In Me.DataGridView1.Rows
                ' VB compares a Boolean True cell value with -1 as equal, so ticked rows match.
                If xRow.Cells("colSelect").Value = -1 Then
                    xRows += 1
                End If
            Next
            If xRows = 0 Then
                MsgBox("No rows selected to validate and repost")
            Else
                xRows = 0
                xRePostArray.Clear()
                For Each xRow As DataGridViewRow In Me.DataGridView1.Rows
                    If xRow.Cells("colSelect").Value = -1 Then
                        xRePostArray.Add(xRow.Cells("colID").Value)
                        xRows += 1
                    End If
                Next
                ' Refilled so FindByid sees current database rows. An id that is no longer present
                ' gives Nothing, and the next access throws into the Catch below, skipping only
                ' that claim.
                Me.EdiClaimInputTableAdapter1.Fill(Me.DsEDI1.EDIClaimInput)
                Dim xDoneArray As New ArrayList
                For xxx As Integer = 0 To xRows - 1
                    Try
                        ' Reset before each claim so one failure does not stop later claims from
                        ' being marked as reposted.
                        xClaimFailed = False
                        Dim xCurrowItemzi As dsEDI.EDIClaimInputRow = Me.DsEDI1.EDIClaimInput.FindByid(CLng(xRePostArray(xxx)))
                        Dim xSelVals As String = String.Empty
                        Dim xxxyyy As Int32
                        For xxxyyy = 1 To xCurrowItemzi.ItemArray.Length - 1
                            If xxxyyy = 1 Then
                                xSelVals = "'" & xCurrowItemzi.Item(xxxyyy) & "'"
                            Else
                                xSelVals = xSelVals & ", '" & xCurrowItemzi.Item(xxxyyy) & "'"
                            End If
                        Next

                        CreateResubmitHeader(xCurrowItemzi)
                        ' Only claims whose header and every line were inserted go into
                        ' xDoneArray.
                        If Not xClaimFailed Then xDoneArray.Add(xRePostArray(xxx))
                    Catch ex As Exception
                        MsgBox("OOOOps some error occured - Contact the system administrator")
                    End Try
                Next
                CheckHeaderErr("", "Sub", False)
                CheckLineErr("", "Sub")
                ' Cleared so the final message lists only what UpdateBatch leaves in it on this
                ' run.
                xBatchArrlist = String.Empty
                ' xRows is the ticked count, including claims that failed.
                UpdateBatch("", xRows, "Sub")
                ' The guard matters: with zero IDs UpdateReposted would build no Where clause and
                ' update every row.
                If xDoneArray.Count > 0 Then UpdateReposted(xDoneArray, xDoneArray.Count)
                MsgBox("New batch/s has been created" & ControlChars.NewLine & "Batches - " & xBatchArrlist)
            End If
        End If
    End Sub
    ''' <summary>
    ''' DBNull becomes an empty string; any other value is converted to String on return, e.g. a
    ''' date becomes its text form.
    ''' </summary>
    Public Shared Function MNS(ByVal s As Object) As String
        If s Is DBNull.Value Then Return String.Empty
        Return s
    End Function
    ''' <summary>
    ''' Top(10) rows are read only to get the table's schema and let SqlCommandBuilder generate the
    ''' insert. Old values are copied only into columns still empty, so the preset batch, previous
    ''' batch, date and user fields win. Column names come from DsEDI1's schema and must also exist
    ''' in the SQL table.
    ''' </summary>
    Sub CreateResubmitHeader(ByVal xOldRow As DataRow)
        Try
            'Create Claim Header

            'Create batch record - general fields
            Dim xDs As New DataSet
            Dim xMaxID As String = "Select max(id) fromEDIClimInput"
            Dim xDa As New SqlDataAdapter("Select Top(10) * from EDIClaimInput", My.Settings.conSTR)

            Dim xSqlConn = New SqlClient.SqlConnection(My.Settings.conSTR)
            Dim xSqlCmd = New SqlClient.SqlCommand(xMaxID, xSqlConn)

            xDa.Fill(xDs, "ClaimLog")
            Dim cmdBuilder1 As New SqlCommandBuilder(xDa)

            Dim xRowx As DataRow = Nothing

            ' After Clear the new row is the only row, so Rows(0) below is it.
            xDs.Tables(0).Clear()

            xRowx = xDs.Tables(0).NewRow
            xRowx.Item("txtBatchNo") = "Sub"
            xRowx.Item("txtPrevBatchNo") = xOldRow.Item("txtBatchNo")

            xRowx.Item("dteUpdateDate") = Now()
            xRowx.Item("txtUpdateUser") = My.User.Name
            Dim xDataColumn As Object
            Dim xDataColumnName As String
            For Each xDataColumn In Me.DsEDI1.Tables("ediClaimInput").Columns
                xDataColumnName = xDataColumn.Columnname.ToString
                If xDataColumnName <> "id" And Len(MNS(xOldRow(xDataColumnName))) > 0 And String.IsNullOrEmpty(MNS(xRowx.Item(xDataColumnName))) Then

                    xRowx.Item(xDataColumnName) = xOldRow(xDataColumnName)
                End If
            Next
            ' LoadDataRow with True marks the row Unchanged. AcceptChanges then SetAdded flips it
            ' to Added, so Update issues an INSERT.
            xDs.Tables(0).LoadDataRow(xRowx.ItemArray, True)
            xDs.Tables("ClaimLog").AcceptChanges()
            xDs.Tables("ClaimLog").Rows(0).SetAdded()

            xDa.Update(xDs.Tables("ClaimLog"))
            ' The new header's id becomes the foreign key of the copied lines.
            Dim xLastID As Int32 = GetLastID()
            Dim xOldID As Int32 = xOldRow.Item("id")

            'Create Claim Detail
            CreateResubmitDetail(xOldID, xLastID)
        Catch ex As Exception
            ' Any failure, including one escaping the detail copy, keeps the original from being
            ' marked 'RD'.
            xClaimFailed = True
            MsgBox("Claim Log ----- " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Old lines are fetched by parameter. A single work row is reused for every line and reset
    ''' after each insert.
    ''' </summary>
    Sub CreateResubmitDetail(ByVal xOldID As Int32, ByVal xNewID As Int32)
        Dim xSql As String = "Select * from tblEDILineItems where FK_EDIClaimInputID = @OldID"
        Dim xDsOlds As New DataSet
        Dim xDaOlds As New SqlDataAdapter(xSql, My.Settings.conSTR)
        xDaOlds.SelectCommand.Parameters.AddWithValue("@OldID", xOldID)
        xDaOlds.Fill(xDsOlds, "OldRecs")
        Dim xRecords As Int32 = xDsOlds.Tables("OldRecs").Rows.Count
        Dim xDsLine As New DataSet
        Dim xDaLine As New SqlDataAdapter("Select Top(10) * from tblEDILineItems", My.Settings.conSTR)
        xDaLine.Fill(xDsLine, "ClaimLines")
        Dim xCmdBuildLine As New SqlCommandBuilder(xDaLine)
        Dim xRowLine As DataRow = Nothing
        xDsLine.Tables(0).Clear()
        xRowLine = xDsLine.Tables(0).NewRow
        xRowLine.Item("txtBatchNo") = "New"
        xRowLine.Item("dteUpdateDate") = Now()
        xRowLine.Item("txtUpdateUser") = My.User.Name
        Dim xDataColumn As Object
        Dim xDataColumnName As String
        Dim xTempField As String
        For Each xOldLine As DataRow In xDsOlds.Tables("OldRecs").Rows
            For Each xDataColumn In xDsOlds.Tables("OldRecs").Columns
                xDataColumnName = xDataColumn.Columnname.ToString
                ' The preset txtBatchNo "New" is not empty, so the old batch number is never
                ' copied here; it is stored in txtPrevBatchNo below.
                If xDataColumnName <> "id" And Len(MNS(xOldLine(xDataColumnName))) > 0 And String.IsNullOrEmpty(MNS(xRowLine.Item(xDataColumnName))) Then
                    xTempField = xOldLine.Item(xDataColumnName).GetType.ToString
                    ' DateTime values pass through MNS and are assigned as text, which the column
                    ' converts back to its own type.
                    If xTempField = "System.DateTime" Then
                        xRowLine.Item(xDataColumnName) = MNS(xOldLine.Item(xDataColumnName))
                    Else
                        xRowLine.Item(xDataColumnName) = xOldLine.Item(xDataColumnName)
                    End If
                End If
            Next
            Try
                xRowLine.Item("FK_EDIClaimInputID") = xNewID
                xRowLine.Item("txtPrevBatchNo") = xOldLine.Item("txtBatchNo")
                xRowLine.Item("txtBatchNo") = "Sub"
                xRowLine.Item("txtClaimNo") = "Sub"
                xDsLine.Tables("ClaimLines").LoadDataRow(xRowLine.ItemArray, True)
                xDsLine.Tables("ClaimLines").AcceptChanges()
                xDsLine.Tables("ClaimLines").Rows(0).SetAdded()
                ' Each line is inserted separately, so one failing line flags the claim but later
                ' lines are still tried.
                xDaLine.Update(xDsLine.Tables("ClaimLines"))
            Catch ex As Exception
                xClaimFailed = True
                MsgBox("Claim Lines ---- " & ex.Message)
            Finally
                ' The work row is reset after each line, so the next line starts again from the
                ' preset fields only.
                xDsLine.Tables(0).Clear()
                xRowLine = xDsLine.Tables(0).NewRow
                xRowLine.Item("txtBatchNo") = "New"
                xRowLine.Item("dteUpdateDate") = Now()
                xRowLine.Item("txtUpdateUser") = My.User.Name
            End Try
        Next

    End Sub
    Sub UpdateReposted(ByVal xIDs As ArrayList, ByVal xCount As Int32)
        Dim xRowIDs As String = String.Empty
        For xxx As Int32 = 0 To xCount - 1
            If xxx = 0 Then
                xRowIDs = "Where id = @id" & xxx
            Else
                xRowIDs = xRowIDs & " or id = @id" & xxx
            End If
        Next
        Dim xSqlStr As String = "Update EDIClaimInput Set txtErrCode = 'RD'" & xRowIDs
        Dim xsqlConn As New SqlClient.SqlConnection(My.Settings.conSTR)
        Dim xSqlCmd As New SqlClient.SqlCommand(xSqlStr, xsqlConn)
        For xxx As Int32 = 0 To xCount - 1
            xSqlCmd.Parameters.AddWithValue("@id" & xxx, xIDs(xxx))
        Next
        xsqlConn.Open()
        Try
            xSqlCmd.ExecuteNonQuery()
        Finally
            xsqlConn.Close()
        End Try

        ' The error header table is refilled from the database after the update.
        Me.LstErrorsHeaderTableAdapter.Fill(Me.DsErrors.lstErrorsHeader)

    End Sub
End Class
