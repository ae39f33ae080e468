' Creates a numbered batch for imported EDI claims and moves those claims and their line items
' into it. CreateNewBatchEntry inserts a header row in tblBatchSummary, filters the claims loaded
' from EDIClaimInput by service date when splitting is on, and stamps them with the new batch
' number. It then calls UpdateClaimLineswithBatch to restamp the claims' lines, and
' InsertBatchDetail to number the claims and write one tblBatchDetails row per claim.
' InsertBatchDetail finds both the claims and the header by the new batch number, so it must run
' after both updates. Failures are shown in a message box; a header failure stops everything
' before any claim is touched.
Imports System.Data.SqlClient
Partial Public Class ReadEDIFACT
    ''' <summary>
    ''' xCurBatch "New" gives batch type EDI and any other value gives ReS, while "Sub" also drops
    ''' the file-name filter. xOld of "" or "Yes" gives use C with suffix "-C", and any other value
    ''' gives S with "-S". The end claim is set to xNo as passed in, not to the number of claims
    ''' moved.
    ''' </summary>
    Public Shared Sub CreateNewBatchEntry(ByVal xFile As String, ByVal xScheme As String, ByVal xNo As Int32, ByVal xCurBatch As String, Optional ByVal xOld As String = "")
        Dim i As Int32
        Dim daHeader As SqlDataAdapter
        Dim daClaimInput As SqlDataAdapter
        Dim cb As SqlCommandBuilder
        Dim cb1 As SqlCommandBuilder
        Dim BatchDS As New DataSet
        Dim xNewBatchNo As String
        Dim xBatchNoFix As String = "-C"

        'Insert The Header Record
        daHeader = New SqlDataAdapter("Select * from tblBatchSummary", My.Settings.conClaims)
        ' The whole summary table is loaded so that Max(nBatchNo) can be computed over it and the
        ' command builder has a schema to build its INSERT from.
        daHeader.Fill(BatchDS, "BatchHeader")
        cb = New SqlCommandBuilder(daHeader)

        Dim NewRow As DataRow = BatchDS.Tables(0).NewRow() 'this is the newly added record
        NewRow("tFileName") = xFile
        NewRow("tStartClaim") = 1
        NewRow("tEndClaim") = xNo

        Dim maxBatchNo As Int32

        If xCurBatch = "New" Then
            NewRow("tBatchType") = "EDI"
        Else
            NewRow("tBatchType") = "ReS"
        End If

        If xOld = "" Or xOld = "Yes" Then
            NewRow("tBatchUse") = "C"
        Else
            NewRow("tBatchUse") = "S"
            xBatchNoFix = "-S"
        End If

        ' The maximum is taken over every row whatever its nBatchYear, so numbers never restart
        ' per year. If the highest nBatchNo is 41, the new row gets 42 and tBatchNo "<current
        ' year>/42-C". An empty table yields DBNull, so the first batch is 1.
        If IsDBNull(BatchDS.Tables(0).Compute("Max(nBatchNo)", "")) Then
            maxBatchNo = 0
        Else
            maxBatchNo = CInt(BatchDS.Tables(0).Compute("Max(nBatchNo)", ""))
        End If

        maxBatchNo += 1

        'month to be added in case some other period 
        xNewBatchNo = Year(Date.Now).ToString & "/" & maxBatchNo.ToString & xBatchNoFix

        NewRow("nBatchYear") = Year(Date.Now).ToString
        NewRow("nBatchNo") = maxBatchNo
        NewRow("tBatchNo") = xNewBatchNo
        NewRow("tStartClaim") = 1
        NewRow("tEndClaim") = xNo
        NewRow("dBatchRegistered") = Date.Now.ToShortDateString
        NewRow("dBatchReceive") = Date.Now.ToShortDateString
        NewRow("dProcessed") = Date.Now.ToShortDateString
        NewRow("tStatus") = "Open"
        NewRow("tLogUser") = My.User.Name
        NewRow("tLogDate") = Date.Now

        BatchDS.Tables(0).LoadDataRow(NewRow.ItemArray, True) 'this hiccup is simply because newrow is detached - so put in a loaddatarow to add into dataset tables
        BatchDS.Tables("BatchHeader").AcceptChanges() 'and this is to accept the changes for that table
        ' Rows.Count includes the appended row, so index i - 1 is the new row. AcceptChanges marks
        ' every row Unchanged, so without SetAdded the Update would insert nothing. This depends
        ' on LoadDataRow appending the row at the end.
        i = NewRow.Table.Rows.Count
        BatchDS.Tables("BatchHeader").Rows(i - 1).SetAdded() 'and this is to add that row so the update is done here

        Try
            daHeader.Update(BatchDS.Tables("BatchHeader"))
            ' The batch number is appended with a "|" separator only when the header insert
            ' succeeds. Processing stops after a failure message.
            ResubmitVariables.xBatchArrlist += xNewBatchNo & "|"
        Catch Ex As System.Exception
            MsgBox("Batch Header Update Issue ---- " & Ex.Message)
            daHeader.Dispose()
            BatchDS.Dispose()
            Exit Sub
        End Try

        daHeader.Dispose()
        BatchDS.Dispose()

        'Insert Details of Batch - retrieve Header_ID and scheme info first. (assume file exists)
        If Len(xScheme) > 0 Then
            ' An empty scheme selects claims whose plan number is null. @Scheme and @FileName are
            ' still added even when the query does not use them.
            daClaimInput = New SqlDataAdapter("Select * From EDIClaimInput where txtBatchNo = @BatchNo And txtFileName = @FileName And NAD_MedPlanNo = @Scheme", My.Settings.conSTR)
        Else
            daClaimInput = New SqlDataAdapter("Select * From EDIClaimInput where txtBatchNo = @BatchNo And txtFileName = @FileName And NAD_MedPlanNo Is Null", My.Settings.conSTR)
        End If

        ' A "Sub" run ignores the file name and takes every claim of the current batch for the
        ' scheme.
        If xCurBatch = "Sub" Then
            If Len(xScheme) > 0 Then
                daClaimInput = New SqlDataAdapter("Select * From EDIClaimInput where txtBatchNo = @BatchNo And NAD_MedPlanNo = @Scheme", My.Settings.conSTR)
            Else
                daClaimInput = New SqlDataAdapter("Select * From EDIClaimInput where txtBatchNo = @BatchNo And NAD_MedPlanNo Is Null", My.Settings.conSTR)
            End If
        End If
        daClaimInput.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xCurBatch, String.Empty))
        daClaimInput.SelectCommand.Parameters.AddWithValue("@FileName", If(xFile, String.Empty))
        daClaimInput.SelectCommand.Parameters.AddWithValue("@Scheme", If(xScheme, String.Empty))
        daClaimInput.Fill(BatchDS, "ClaimInput")

        Dim xSplitArray As New ArrayList
        Dim xForceDate As DateTime
        Dim xRowDate As DateTime


        ' Delete on a freshly filled, Unchanged row only marks it Deleted, so row indexes stay
        ' valid during this forward loop. AcceptChanges then removes those rows from the table.
        ' They are therefore left out of the later Update and keep their old batch number in the
        ' database; they are not deleted there. "No" keeps the claims dated on or after SplitDate.
        ' When SplitClaims is off, nothing is filtered or split.
        If xOld = "No" Then 'this number id for all claims 
            For i = 0 To BatchDS.Tables("ClaimInput").Rows.Count - 1
                xRowDate = CDate(GetServDT(CInt(BatchDS.Tables("ClaimInput").Rows(i).Item("ID"))))
                ' A claim whose service date equals the fixed sentinel date is kept and recorded
                ' so that it gets error code 917 below.
                If xRowDate = CDate("1/1/2000") And SplitClaims Then
                    xSplitArray.Add(BatchDS.Tables("ClaimInput").Rows(i).Item("ID"))
                ElseIf SplitClaims = True Then
                    If xRowDate < SplitDate Then
                        BatchDS.Tables("ClaimInput").Rows(i).Delete()
                    End If
                End If
            Next
            BatchDS.Tables("ClaimInput").AcceptChanges() 'and this is to accept the changes for that table
        End If

        ' This mirrors the block above but keeps only the claims before SplitDate. With xOld "",
        ' neither block runs and every loaded claim moves.
        If xOld = "Yes" Then  'this number id for only < 2014 claims 
            For i = 0 To BatchDS.Tables("ClaimInput").Rows.Count - 1
                xForceDate = CDate(GetServDT(CInt(BatchDS.Tables("ClaimInput").Rows(i).Item("ID"))))
                If xForceDate = CDate("1/1/2000") And SplitClaims Then
                    xSplitArray.Add(BatchDS.Tables("ClaimInput").Rows(i).Item("ID"))
                ElseIf SplitClaims = True Then
                    If xForceDate >= SplitDate Then
                        BatchDS.Tables("ClaimInput").Rows(i).Delete()
                    End If
                End If
            Next
            BatchDS.Tables("ClaimInput").AcceptChanges() 'and this is to accept the changes for that table
        End If

        cb1 = New SqlCommandBuilder(daClaimInput)

        Dim xRows As Int32 = BatchDS.Tables("ClaimInput").Rows.Count
        Dim xIDArray As New ArrayList
        ' Every claim that survived filtering moves to the new batch, and the recorded
        ' sentinel-date claims are also flagged 917. The IDs are gathered so that only these
        ' claims' lines are restamped.
        For i = 0 To xRows - 1
            If xSplitArray.Contains(BatchDS.Tables("ClaimInput").Rows(i).Item("ID")) Then
                BatchDS.Tables("ClaimInput").Rows(i).Item("txtErrCode") = "917"
                BatchDS.Tables("ClaimInput").Rows(i).Item("txtBatchNo") = xNewBatchNo
                xIDArray.Add(BatchDS.Tables("ClaimInput").Rows(i).Item("id"))
            Else
                BatchDS.Tables("ClaimInput").Rows(i).Item("txtBatchNo") = xNewBatchNo
                xIDArray.Add(BatchDS.Tables("ClaimInput").Rows(i).Item("id"))   'this makes sure that the lines only get values for the correct claims in input
            End If
        Next

        ' The claims are saved before their lines. UpdateClaimLineswithBatch rethrows after
        ' showing its own message, so a line failure shows two messages and skips
        ' InsertBatchDetail, while the header row and the claims stay saved.
        Try
            daClaimInput.Update(BatchDS.Tables("ClaimInput"))
            UpdateClaimLineswithBatch(xIDArray, xNewBatchNo, xCurBatch)
            InsertBatchDetail(xNewBatchNo, 0)
        Catch Ex As System.Exception
            MsgBox("Claim Input Batch Update Issue ---- " & Ex.Message)
        End Try

        daClaimInput.Dispose()
        BatchDS.Dispose()
    End Sub
    ''' <summary>
    ''' For each claim ID, this loads that claim's lines that still carry the old batch number into
    ''' one shared table and restamps them. It adds each line's dAmtClaimed into xBatchClaimTotal;
    ''' this method only ever adds to that total and never resets it.
    ''' </summary>
    Public Shared Sub UpdateClaimLineswithBatch(ByVal xArray As ArrayList, ByVal xBatchNo As String, ByVal xCurBatchNo As String)

        Dim xArrayCount As Int32
        Dim i As Int32
        Dim j As Int32
        Dim idvalue As Int32
        Dim xHeaderCount As Int32
        Dim xStartLoop As Int32
        Dim daClaimLines As SqlDataAdapter
        Dim cb As SqlCommandBuilder

        Dim LineDS As New DataSet

        daClaimLines = New SqlDataAdapter("Select * From tblEDILineItems where txtBatchNo = @BatchNo", My.Settings.conSTR)
        daClaimLines.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xCurBatchNo, String.Empty))
        daClaimLines.Fill(LineDS, "ClaimLines")
        cb = New SqlCommandBuilder(daClaimLines)
        xArrayCount = xArray.Count
        ' Clear removes the rows outright instead of marking them Deleted, so the Update below
        ' leaves those database rows alone.
        LineDS.Tables("ClaimLines").Clear() 'it seems to need the first record - as no table schema exists
        For i = 0 To xArrayCount - 1
            idvalue = CInt(xArray.Item(i).ToString)
            daClaimLines = New SqlDataAdapter("Select * From tblEDILineItems where txtBatchNo = @BatchNo and FK_EDIClaimInputID = " & idvalue, My.Settings.conSTR)
            daClaimLines.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xCurBatchNo, String.Empty))
            daClaimLines.SelectCommand.CommandTimeout = 45
            daClaimLines.Fill(LineDS, "ClaimLines")
            xHeaderCount = LineDS.Tables("ClaimLines").Rows.Count
            ' Each Fill appends, so the current claim's lines sit at the end of the table. For
            ' example, with 5 rows from earlier claims and 3 for this claim, the total is 8, the
            ' count is 3, and j runs from 5 to 7.
            xStartLoop = xHeaderCount - CInt(LineDS.Tables("ClaimLines").Compute("Count(id)", "FK_EDIClaimInputID = " & idvalue))
            For j = xStartLoop To xHeaderCount - 1
                LineDS.Tables("ClaimLines").Rows(j).Item("txtBatchNo") = xBatchNo
                xBatchClaimTotal += LineDS.Tables("ClaimLines").Rows(j).Item("dAmtClaimed")
            Next
        Next

        Try
            ' This uses the adapter made in the last loop pass. The generated UPDATE finds rows by
            ' key and not by that select's filter, so it saves the changed lines of every claim.
            ' With an empty ID list, it is the first adapter and there is nothing to save.
            Dim cb1 As SqlCommandBuilder = New SqlCommandBuilder(daClaimLines)
            daClaimLines.Update(LineDS.Tables("ClaimLines"))
        Catch Ex As System.Exception
            MsgBox("Claim EDI Lines Batch Update Issue ---- " & Ex.Message)
            Throw
        End Try

        daClaimLines.Dispose()
        LineDS.Dispose()
    End Sub
    ''' <summary>
    ''' Returns the id of the first summary row with this batch number, or 0 when there is none.
    ''' </summary>
    Public Shared Function GetBatchHeaderID(ByVal tBatch As String) As Int32
        Dim HeaderDS As New DataSet
        Dim da As New SqlDataAdapter("Select id From tblBatchSummary where tBatchNo = @BatchNo", My.Settings.conClaims)
        da.SelectCommand.Parameters.AddWithValue("@BatchNo", If(tBatch, String.Empty))
        da.Fill(HeaderDS)

        If HeaderDS.Tables(0).Rows.Count > 0 Then
            Dim ID As Int32 = CInt(HeaderDS.Tables(0).Rows(0).Item("id"))
            HeaderDS.Dispose()
            Return ID
        Else
            HeaderDS.Dispose()
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Turns DBNull into an empty string so that Len and Substring on the result do not fail.
    ''' </summary>
    Public Shared Function MNS(ByVal s As Object) As String
        If IsDBNull(s) Then Return String.Empty Else Return CStr(s)
    End Function
    ''' <summary>
    ''' Numbers the batch's claims 1 to n in id order; the third claim by id gets "3". That number
    ''' goes on the claim, on each of its lines and on a new tblBatchDetails row. Numbering starts
    ''' again at 1 for every batch.
    ''' </summary>
    Public Shared Sub InsertBatchDetail(ByVal xBatchNo As String, ByVal xClaimNo As Int32)
        'SHOULD THE CLAIM NO'S OF DETAIL BE FIXED ON THE CLAIM LINES AND CLAIM HEADER?
        'HOW MANY CLAIM NUMBERS ARE ADDED TO EACH BATCH AFTER A NUMBERING SYSTEM IS INTRODUCED
        Dim ClaimNo As Int32
        Dim daHeader As SqlDataAdapter
        Dim daClaims As SqlDataAdapter
        Dim daLines As SqlDataAdapter
        Dim HeaderDS As New DataSet
        Dim ClaimsDS As New DataSet
        Dim cb As SqlCommandBuilder
        Dim xClaimCount As Int32
        Dim y As Int32
        Dim xBatchNo1 As Int32
        Dim xIDNo As Int32
        Dim xClaimUpdate As String
        Dim xMember As String
        Dim xProv As String
        Dim xDep As String
        Dim xScheme As String

        daClaims = New SqlDataAdapter("Select id,txtFileName, txtBatchNo, txtClaimNo, DTM_ServiceDate, NAD_MedPlanNO, NAD_MemberNo, NAD_SupplierNo, RFF_DependantNo From  EDIClaimInput Where txtBatchNo = @BatchNo order by id", My.Settings.conSTR)
        daClaims.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
        daClaims.Fill(HeaderDS, "ClaimHeader")
        cb = New SqlCommandBuilder(daClaims) 'allows the updating of the datadapters table.update
        xClaimCount = HeaderDS.Tables("ClaimHeader").Rows.Count() 'notes the number of records in the detail table
        xBatchNo1 = GetBatchHeaderID(xBatchNo)

        For ClaimNo = 0 To xClaimCount - 1
            xIDNo = CInt(HeaderDS.Tables("ClaimHeader").Rows(ClaimNo).Item("id"))
            ' The lines table was cleared at the end of the previous pass, so Rows(y) below covers
            ' only this claim's lines.
            daLines = New SqlDataAdapter("Select id, txtClaimNo, nLineNo From  tblEDILineItems Where FK_EDIClaimInputID = " & xIDNo, My.Settings.conSTR)
            daLines.Fill(HeaderDS, "ClaimLines")
            Dim cb1 As New SqlCommandBuilder(daLines)
            Dim xLineCount As Int32 = HeaderDS.Tables("ClaimLines").Rows.Count 'notes the number of records in the detail table
            xClaimUpdate = CStr(ClaimNo + 1)
            xMember = MNS(HeaderDS.Tables("ClaimHeader").Rows(ClaimNo).Item("NAD_MemberNo"))
            xProv = MNS(HeaderDS.Tables("ClaimHeader").Rows(ClaimNo).Item("NAD_SupplierNo"))
            ' Only the last seven characters are kept, so "123456789" becomes "3456789".
            If Len(xProv) > 7 Then xProv = xProv.Substring(Len(xProv) - 7, 7)
            xScheme = MNS(HeaderDS.Tables("ClaimHeader").Rows(ClaimNo).Item("NAD_MedPlanNo"))
            xDep = MNS(HeaderDS.Tables("ClaimHeader").Rows(ClaimNo).Item("RFF_DependantNo"))

            For y = 0 To xLineCount - 1
                HeaderDS.Tables("ClaimLines").Rows(y).Item("txtClaimNo") = xClaimUpdate
            Next

            Try
                ' Fill runs the INSERT as its select command; that call is what writes the detail
                ' row.
                daHeader = New SqlDataAdapter("Insert into tblBatchDetails (FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo) Values(@HeaderID, @BatchNo, @ClaimNo, @MemberNo, @DepID, @PracNo)", My.Settings.conClaims)
                daHeader.SelectCommand.Parameters.AddWithValue("@HeaderID", xBatchNo1)
                daHeader.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
                daHeader.SelectCommand.Parameters.AddWithValue("@ClaimNo", xClaimUpdate)
                daHeader.SelectCommand.Parameters.AddWithValue("@MemberNo", If(xMember, String.Empty))
                daHeader.SelectCommand.Parameters.AddWithValue("@DepID", If(xDep, String.Empty))
                daHeader.SelectCommand.Parameters.AddWithValue("@PracNo", If(xProv, String.Empty))
                daHeader.Fill(HeaderDS, "BatchDetails")
                Dim cb0 As New SqlCommandBuilder(daHeader)
                'THIS IS OBVIOUSLY SO THAT THE ORIGINAL TABLEs CAN BE UPDATED - THEN THE CHANGED VALUES ARE TO THE ACTUAL MAIN TABLES
                HeaderDS.Tables("ClaimHeader").Rows(ClaimNo).Item("txtClaimNo") = xClaimUpdate 'Fix DataSet Version of table
                ' Update saves every pending change in ClaimHeader. Normally only this claim's row
                ' has changed.
                daClaims.Update(HeaderDS.Tables("ClaimHeader")) 'save changesbut the datadpt is needed
                daLines.Update(HeaderDS.Tables("ClaimLines"))
                HeaderDS.Tables("ClaimLines").Clear() 'I guess this is done so the data is reffreshed for the next run of the loop or just clear in case
            Catch Ex As System.Exception
                MsgBox("Claim Lines Numbering Issue ---- " & Ex.Message)
                HeaderDS.Tables("ClaimLines").Clear()
            End Try
        Next
        ' Runs once, after every claim of the batch has been numbered.
        CheckImportDuplications(xBatchNo)
        HeaderDS.Dispose()

        ' Forces a full collection and writes the managed heap size to the console.
        GC.Collect()
        Console.WriteLine("Memory used after full collection:   {0:N0}", GC.GetTotalMemory(True))
    End Sub

End Class
