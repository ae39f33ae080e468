' Posts open EDI claim rows as claim headers and details, then runs rule checks, batch status
' updates and reports for each batch it touched. PostClaims reads unposted rows sorted by batch
' number and inserts one header per row through a stored procedure on a connection it keeps open.
' For each header that is inserted, it marks the row Posted in memory and hands the new header id
' to PostClaimDetail. The Posted flags are written back only after validations and reports have
' run. GetSchemeID and GetSchemeByMember are small lookups that return 0, or 72 for GetSchemeID,
' when no row matches.
Imports System.Data.SqlClient

Partial Public Class ReadEDIFACT
    Public Shared Sub PostClaims()
        Dim ds As New DataSet
        Dim ds1 As New DataSet
        Dim xTxt As String = String.Empty
        Dim xBatchArray As New ArrayList
        Dim rowBat As Integer
        Dim xTxt1 As String

        ' Builds today's date as text for the batch query. When the system format begins with the
        ' day, the first two fields are swapped. For example, "25/12/23" becomes "12/25/23", from
        ' Right("25/12", 2) & "/" & Left(2) & "/" & Right(2). If the swap throws, the error is
        ' swallowed and the unswapped text is used.
        Dim xDte As String = String.Format(Date.Today, GetSystemDateFormat)
        If GetSystemDateFormat.StartsWith("d") Then
            Try
                If Len(xDte) = 8 Then
                    xDte = Right(xDte.Substring(0, 5), 2) & "/" & Left(xDte, 2) & "/" & Right(xDte, 2)
                Else
                    xDte = Right(xDte.Substring(0, 5), 2) & "/" & Left(xDte, 2) & "/" & Right(xDte, 2)
                End If
            Catch ex As Exception

            End Try
        End If

        Try
            ' These batch numbers are used only for the error reports at the end. If this query
            ' fails, ds has no DistinctBatches table and the count at the end falls back to 0.
            Dim daBatch As New SqlDataAdapter("Select Distinct txtBatchNo From  EDIClaimInput Where txtStatus Is Null and dteUpdateDate > @UpdateDate", My.Settings.conSTR)
            daBatch.SelectCommand.Parameters.AddWithValue("@UpdateDate", xDte)
            daBatch.Fill(ds, "DistinctBatches")
        Catch ex As Exception
            MsgBox("Date is not set to an reconisable form and will cause error reports not to be printed")
        End Try

        ' The Order By on txtBatchNo is required because the loop finds a new batch only when the
        ' batch number changes from the previous row.
        Dim daEDI As New SqlDataAdapter("Select id, txtFileName, txtBatchNo, DTM_ServiceDate, NAD_MedPlanNO, NAD_MemberNo, NAD_SupplierNo, RFF_DependantNo, RFF_ReceiptClaims, txtClaimNo, RFF_AccountNo, NAD_ReferredDR, NAD_TreatingDR, txtStatus From  EDIClaimInput Where txtStatus Is Null and txtErrCode is null Order By txtBatchNo", My.Settings.conSTR)
        daEDI.Fill(ds, "OpenEDIInput")
        ' The builder derives the UPDATE from this select, and daEDI.Update near the end uses it
        ' to write back the txtStatus values set during posting.
        Dim cbEDI1 As New SqlCommandBuilder(daEDI)

        Dim cnBatchesX As Integer = ds.Tables("OpenEDIInput").Rows.Count
        Dim daHeader As New SqlDataAdapter("Select Top(1) * From  tblClaimHeader", My.Settings.conClaims)
        daHeader.Fill(ds, "ClaimHeader")
        ds.Tables("ClaimHeader").Clear()
        Dim cbHead As New SqlCommandBuilder(daHeader)
        Dim daCon As New SqlConnection(My.Settings.conClaims)
        ' This adapter's insert runs the InsertClaimHeader procedure. Each parameter's source
        ' column must match a column name in ds2's ClaimHeader table, and @ID comes back as output
        ' holding the new header id.
        Dim daHead As New SqlDataAdapter("Select Top(1) * From  tblClaimHeader", daCon)
        daHead.InsertCommand = New SqlCommand("InsertClaimHeader", daCon)
        daHead.InsertCommand.CommandType = CommandType.StoredProcedure
        daHead.InsertCommand.Parameters.Add("@tBatchNo", SqlDbType.NVarChar, 50, "tBatchNo")
        daHead.InsertCommand.Parameters.Add("@tClaimNo", SqlDbType.NVarChar, 50, "tClaimNo")
        daHead.InsertCommand.Parameters.Add("@tMemberNo", SqlDbType.NVarChar, 50, "tMemberNo")
        daHead.InsertCommand.Parameters.Add("@tPracticeNo", SqlDbType.NVarChar, 50, "tPracticeNo")
        daHead.InsertCommand.Parameters.Add("@tRefPracNo", SqlDbType.NVarChar, 50, "tRefPracNo")
        daHead.InsertCommand.Parameters.Add("@dServIn", SqlDbType.SmallDateTime, 0, "dServIn")
        daHead.InsertCommand.Parameters.Add("@dServOut", SqlDbType.NVarChar, 50, "dServOut")
        daHead.InsertCommand.Parameters.Add("@tRefNo", SqlDbType.NVarChar, 50, "tRefNo")
        daHead.InsertCommand.Parameters.Add("@nTotAmt", SqlDbType.Decimal, 18, "nTotAmt")
        daHead.InsertCommand.Parameters.Add("@nLineAmtTot", SqlDbType.Decimal, 18, "nLineAmtTot")
        daHead.InsertCommand.Parameters.Add("@tInBalance", SqlDbType.Char, 1, "tInBalance")
        daHead.InsertCommand.Parameters.Add("@tLastUser", SqlDbType.NVarChar, 50, "tLastUser")
        daHead.InsertCommand.Parameters.Add("@dLastUpdate", SqlDbType.SmallDateTime, 0, "dLastUpdate")
        daHead.InsertCommand.Parameters.Add("@tPayInd", SqlDbType.Char, 1, "tPayInd")
        daHead.InsertCommand.Parameters.Add("@tTariffStructure", SqlDbType.NVarChar, 50, "tTariffStructure")
        daHead.InsertCommand.Parameters.Add("@tPriceStructure", SqlDbType.NVarChar, 50, "tPriceStructure")
        daHead.InsertCommand.Parameters.Add("@tProvPlan", SqlDbType.NVarChar, 50, "tProvPlan")
        daHead.InsertCommand.Parameters.Add("@tOption", SqlDbType.NVarChar, 50, "tOption")
        daHead.InsertCommand.Parameters.Add("@tStatus", SqlDbType.NVarChar, 50, "tStatus")
        daHead.InsertCommand.Parameters.Add("@tClaimRef#", SqlDbType.NVarChar, 50, "tClaimRef#")
        daHead.InsertCommand.Parameters.Add("@ImportBatchDescriptor", SqlDbType.NVarChar, 50, "ImportBatchDescriptor")
        daHead.InsertCommand.Parameters.Add("@FK_SchemeID", SqlDbType.Int, 0, "FK_SchemeID")
        daHead.InsertCommand.Parameters.Add("@tTreatingPracNo", SqlDbType.NVarChar, 50, "tTreatingPracNo")
        daHead.InsertCommand.Parameters.Add("@FK_MemberID", SqlDbType.NVarChar, 50, "FK_MemberID")
        Dim _ID As SqlParameter = daHead.InsertCommand.Parameters.Add("@ID", SqlDbType.Int, 0, "id")
        _ID.Direction = ParameterDirection.Output
        Dim xHead As Integer
        ' The connection is opened once before the loop, so every Fill and Update on daHead reuses
        ' it instead of opening and closing it per claim.
        daCon.Open()

        Dim ds2 As New DataSet
        ' Fill is used only to give ds2 the header schema, and the rows are cleared so each Update
        ' sends nothing but the newly added row.
        daHead.Fill(ds2, "ClaimHeader")
        ds2.Tables("ClaimHeader").Clear()

        Dim xBatch As String = String.Empty
        Dim daMems As SqlDataAdapter = Nothing
        If cnBatchesX > 0 Then
            Form1.From1_ProgBar.Minimum = 0
            ' The progress bar counts claim rows, not distinct batches.
            Form1.From1_ProgBar.Maximum = cnBatchesX
            Form1.From1_ProgBar.Value = 0
            xTxt1 = "Posting Claim Batches First Batch: " & ds.Tables("OpenEDIInput").Rows(0).Item("txtBatchNo")
            Form1.Form1_ProbarLbl1.Text = xTxt1
            Form1.Form1_ProbarLbl1.Refresh()
            Form1.Form1_ProbarLbl2.Text = ""
            Form1.Form1_ProbarLbl2.Refresh()
            'Load existing members
            daMems = New SqlDataAdapter("SELECT id, [FK_SchemeID],[tMemNumber],[tStatus],[dtePolicyStart],[dteSuspensionStart],[tFund] FROM [db_iTooth_Prod].[dbo].[tblMemScheme] Where tMemNumber In (Select Distinct NAD_MemberNo FROM [renleFen].[dbo].[EDIClaimInput] where txtBatchNo = @BatchNo)", My.Settings.conClaims)
            ' rowBat is still 0 here, so the member set loaded is the one for the first row's
            ' batch. Later batches reload it inside the loop.
            daMems.SelectCommand.Parameters.AddWithValue("@BatchNo", ds.Tables("OpenEDIInput").Rows(rowBat).Item("txtBatchNo"))
            daMems.Fill(ds, "ThisBatchMembers")

        Else
            Form1.Form1_ProbarLbl1.Text = "No batches available to load"
            Form1.Form1_ProbarLbl1.Refresh()
            Form1.Form1_ProbarLbl2.Text = ""
            Form1.Form1_ProbarLbl2.Refresh()
            ' With no open rows, the open connection is released and nothing else runs: no
            ' validations, reports or error reports.
            daCon.Dispose()
            Exit Sub
        End If
        Try
            For rowBat = 0 To cnBatchesX - 1
                xTxt = ds.Tables("OpenEDIInput").Rows(rowBat).Item("txtBatchNo")
                ' xBatch starts empty, so the first row counts as a new batch. Every later change
                ' in batch number adds the number to xBatchArray once, which drives the validation
                ' and report loops.
                If xTxt <> xBatch Then
                    xBatchArray.Add(xTxt)
                    ' The first batch's members are already loaded. Later batches clear the table
                    ' first, because Fill would otherwise add the new rows to the old ones.
                    If rowBat > 0 Then
                        daMems.SelectCommand.Parameters("@BatchNo").Value = xTxt
                        ds.Tables("ThisBatchMembers").Clear()
                        daMems.Fill(ds, "ThisBatchMembers")
                    End If
                    Form1.Form1_ProbarLbl1.Text = xTxt1 & " to Batch No. " & xTxt
                    Form1.Form1_ProbarLbl1.Refresh()
                End If
                Dim daRowHead As DataRow = ds2.Tables("ClaimHeader").NewRow
                ' CInt conversion: a claim number that is not numeric throws, and the outer Catch
                ' ends posting for all remaining rows.
                Dim xClaimNo As Integer = ds.Tables("OpenEDIInput").Rows(rowBat).Item("txtClaimNo")
                daRowHead("tBatchNo") = xTxt
                daRowHead("tClaimNo") = xClaimNo
                daRowHead("tMemberNo") = ds.Tables("OpenEDIInput").Rows(rowBat).Item("NAD_MemberNo")
                Dim xString1 As String = ds.Tables("OpenEDIInput").Rows(rowBat).Item("NAD_SupplierNo")
                ' Keeps the last 7 characters and then strips leading zeros. For example,
                ' "000001234" becomes "0001234" and then "1234". Both tPracticeNo and the tblMHCP
                ' lookup use this form.
                If Len(xString1) > 7 Then
                    xString1 = xString1.Substring((Len(xString1) - 7), 7)
                End If
                xString1 = xString1.TrimStart("0")
                daRowHead("tPracticeNo") = xString1

                daRowHead("tRefPracNo") = ds.Tables("OpenEDIInput").Rows(rowBat).Item("NAD_ReferredDR")
                Dim xTriff As Object
                Try
                    ' The lookup result is split on "|" and its third field decides tPayInd below.
                    ' When nothing comes back or the lookup throws, three "0" fields are used so
                    ' that the index 2 read stays valid.
                    Dim xSqlStr As String = bdQuickFind(My.Settings.conClaims, "nGrpPracNo", xString1, "tblMHCP", , , "FK_Values_Dicipline", "tPayStatus")

                    If Not String.IsNullOrEmpty(xSqlStr) Then
                        xTriff = xSqlStr.Split("|")
                    Else
                        xTriff = New String(2) {}
                        xTriff(0) = "0"
                        xTriff(1) = "0"
                        xTriff(2) = "0"
                    End If
                Catch ex As Exception
                    xTriff = New String() {"0", "0", "0"}
                    MsgBox("EDI Input Update Issue (Doctor not found) ---- " & ex.Message)
                End Try
                daRowHead("tRefNo") = ds.Tables("OpenEDIInput").Rows(rowBat).Item("RFF_AccountNo")
                daRowHead("tInBalance") = "Y"
                daRowHead("tRefNo") = ds.Tables("OpenEDIInput").Rows(rowBat).Item("RFF_AccountNo")
                daRowHead("tClaimRef#") = ds.Tables("OpenEDIInput").Rows(rowBat).Item("RFF_AccountNo")
                daRowHead("tLastUser") = "I-ToothEDI"
                daRowHead("dLastUpdate") = Date.Now
                ' Pay indicator: "Member" gives Y and "Practice" gives N. Any other value falls
                ' back to RFF_ReceiptClaims, or to N when that field is null.
                If xTriff(2).ToString = "Member" Or xTriff(2).ToString = "Practice" Then
                    If xTriff(2).ToString = "Member" Then
                        daRowHead("tPayInd") = "Y"
                    End If
                    If xTriff(2).ToString = "Practice" Then
                        daRowHead("tPayInd") = "N"
                    End If
                Else
                    If IsDBNull(ds.Tables("OpenEDIInput").Rows(rowBat).Item("RFF_ReceiptClaims")) Then
                        daRowHead("tPayInd") = "N"
                    Else
                        daRowHead("tPayInd") = ds.Tables("OpenEDIInput").Rows(rowBat).Item("RFF_ReceiptClaims")
                    End If
                End If
                daRowHead("tStatus") = "EDI-Add"
                Dim xMem As String = ds.Tables("OpenEDIInput").Rows(rowBat).Item("NAD_MemberNo")
                ' The header's scheme comes from the current member-dependant link (return type
                ' "id", so FK_SchemeID). If that gives 0, a non-current scheme is used instead.
                Dim xMemID As Integer = GetMemberSchemeID(xMem)
                daRowHead("FK_MemberID") = xMemID
                Dim xSchemeID As Integer = GetSchemeByMember(xMemID, "id")
                If xSchemeID = 0 Then
                    xSchemeID = GetNonCurrentSchemeByMember(xMem, "SchemeID")
                End If
                daRowHead("FK_SchemeID") = xSchemeID


                ' The batch member table can override xSchemeID. One match uses its scheme;
                ' several matches use the single 'Cur' one, or 0 if that is ambiguous; no match
                ' keeps the value above. The header already holds the earlier value, and only this
                ' result reaches PostClaimDetail.
                Dim sSchemeID As Object = ds.Tables("ThisBatchMembers").Select("tMemNumber = '" & xMem & "'")
                If sSchemeID.Length = 1 Then
                    xSchemeID = sSchemeID(0)("FK_SchemeID")
                ElseIf sSchemeID.Length > 1 Then
                    sSchemeID = ds.Tables("ThisBatchMembers").Select("tMemNumber = '" & xMem & "' and tStatus = 'Cur'")
                    If sSchemeID.Length = 1 Then
                        xSchemeID = sSchemeID(0)("FK_SchemeID")
                    Else
                        xSchemeID = 0
                    End If
                End If

                Dim xTreatPrac As String = GetTreatingPractice(CInt(ds.Tables("OpenEDIInput").Rows(rowBat).Item("id")))
                Dim xRoles As Object

                ' With no treating practice, the supplier practice number is used for both the
                ' header and the role lookup. Otherwise the number gets the same last-7-characters
                ' and zero-stripping treatment.
                If String.IsNullOrEmpty(MNS(xTreatPrac)) Then
                    daRowHead("tTreatingPracNo") = xString1
                    xTreatPrac = xString1
                Else
                    If Len(xTreatPrac) > 7 Then
                        xTreatPrac = xTreatPrac.Substring((Len(xTreatPrac) - 7), 7)
                    End If
                    xTreatPrac = xTreatPrac.TrimStart("0")
                    daRowHead("tTreatingPracNo") = xTreatPrac.TrimStart("0")

                End If

                Try
                    ' Only the second field of this result is used; it is passed to
                    ' PostClaimDetail as an Integer. The "0" defaults keep that CInt working when
                    ' the practice is not found.
                    Dim xSqlStr As String = bdQuickFind(My.Settings.conClaims, "nPracNo", xTreatPrac, "tblMHCP", , , "FK_Values_Dicipline")

                    If Not String.IsNullOrEmpty(xSqlStr) Then
                        xRoles = xSqlStr.Split("|")
                    Else
                        xRoles = New String(1) {}
                        xRoles(0) = "0"
                        xRoles(1) = "0"
                    End If
                Catch ex As Exception
                    xRoles = New String() {"0", "0"}
                    MsgBox("EDI Input Update Issue (Doctor not found) ---- " & ex.Message)
                End Try

                ds2.Tables("ClaimHeader").Rows.Add(daRowHead)
                Dim xHeadOK As Boolean = False
                Try
                    ' Update sends only rows in the Added state and accepts them afterwards, so
                    ' each call inserts just this claim's header and _ID then holds its new id. If
                    ' the insert fails, the row is removed and this claim is left open.
                    daHead.Update(ds2, "ClaimHeader")
                    ' The output parameter keeps the id from the last successful insert, which is
                    ' why it is read right after Update.
                    xHead = _ID.Value
                    xHeadOK = True
                Catch ex As Exception
                    ds2.Tables("ClaimHeader").Rows.Remove(daRowHead)
                    MsgBox("Claim Header Update Issue ---- " & ex.Message)
                End Try

                If xHeadOK Then
                    ' Only rows whose header was inserted are marked Posted. The flag lives in ds
                    ' until daEDI.Update runs after the reports, so rows whose header failed stay
                    ' open for a later run.
                    ds.Tables("OpenEDIInput").Rows(rowBat).Item("txtStatus") = "Posted"
                    'Post claim details
                    PostClaimDetail(CInt(xMemID), xMem, xTxt, CStr(xClaimNo), CInt(xHead), CInt(xRoles(1)), xString1, xTreatPrac, xSchemeID)
                End If
                ' Remembers this row's batch so the next row can tell whether a new batch starts.
                xBatch = xTxt
                Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
            Next
        Catch ex As Exception
            MessageBox.Show("Exception occured" & ex.Message)
        End Try
        daCon.Dispose()

        ' The stage text is changed by swapping the known prefix inside the label. Each Replace
        ' only has an effect when the previous stage's prefix is still present.
        Dim xTxt2 As String = Form1.Form1_ProbarLbl1.Text
        xTxt2 = xTxt2.Replace("Posting Claim Batches First Batch: ", "Doing Clinical Rule validations for - ")
        Form1.Form1_ProbarLbl1.Text = xTxt2
        Form1.Form1_ProbarLbl1.Refresh()
        Try
            Dim rowBat1 As Integer
            ' Each posted batch is processed in the order first seen: clinical rules, then scheme
            ' limitations, then the batch status update. An exception skips all remaining batches.
            For rowBat1 = 0 To xBatchArray.Count - 1
                xTxt = xBatchArray(rowBat1)

                DoClinRuleCheck(xTxt)

                xTxt2 = Form1.Form1_ProbarLbl1.Text
                xTxt2 = xTxt2.Replace("Doing Clinical Rule validations for - ", "Doing Scheme Rule validations for - ")
                Form1.Form1_ProbarLbl1.Text = xTxt2
                Form1.Form1_ProbarLbl1.Refresh()

                RunClinicalRuleValidation.SchemeLimitations.RunSchemeLimitiations(My.Settings.conClaims, xTxt, 0)

                xTxt2 = Form1.Form1_ProbarLbl1.Text
                xTxt2 = xTxt2.Replace("Doing Scheme Rule validations for - ", "Updating batch status for - ")
                Form1.Form1_ProbarLbl1.Text = xTxt2
                Form1.Form1_ProbarLbl1.Refresh()
                UpdateBatchStatus(xTxt)

                If My.Settings.AutoFileCreate = True Then

                End If
            Next
        Catch ex As Exception
            MsgBox("Could not do Claim validations due to the following error - " & ex.Message & ex.StackTrace)
        End Try

        xTxt2 = Form1.Form1_ProbarLbl1.Text
        xTxt2 = xTxt2.Replace("Updating batch status for - ", "Reporting on - ")
        Form1.Form1_ProbarLbl1.Text = xTxt2
        Form1.Form1_ProbarLbl1.Refresh()

        'And then print the batchs
        Try
            Form1.RichTextBox1.BackColor = Drawing.Color.AliceBlue
            Form1.RichTextBox1.Visible = True
            Dim rowBat2 As Integer
            ' Reports are exported per batch, and each one's message text is shown in the rich
            ' text box. An exception stops the remaining reports, and xTxt names the batch that
            ' failed.
            For rowBat2 = 0 To xBatchArray.Count - 1
                xTxt = xBatchArray(rowBat2)
                ITooth_Reports.rptClass.ExportBatchReport(xTxt, True)
                Form1.RichTextBox1.Text = ITooth_Reports.xMsgTransfer.xMsgStr
                Form1.RichTextBox1.Refresh()
            Next
        Catch ex As Exception
            MsgBox("Reports for batch " & xTxt & " was NOT created" & vbCrLf & ex.Message)
        End Try


        Try
            ' Writes the Posted statuses through the generated UPDATE. This happens after
            ' validation and reporting, so a failure earlier in this method still reaches this
            ' step, but a crash before it does not.
            daEDI.Update(ds.Tables("OpenEDIInput"))
        Catch ex As Exception
            MsgBox("EDI Input Update Issue ---- " & ex.Message)
        End Try

        ' The lower-case table name still resolves, because DataSet table lookup is
        ' case-insensitive when no case-exact match exists. A missing table gives zero error
        ' reports.
        Dim errCnter As Integer = If(ds.Tables.Contains("DistinctBatches"), ds.Tables("distinctBatches").Rows.Count, 0)
        Dim rowNum As Integer
        For rowNum = 0 To errCnter - 1

            ITooth_Reports.rptClass.DoErrorReport(ds.Tables("distinctBatches").Rows(rowNum).Item("txtBatchNo"), False)
            Form1.RichTextBox1.Text = ITooth_Reports.xMsgTransfer.xMsgStr
            Form1.RichTextBox1.Refresh()
        Next
        daHeader.Dispose()
        ds.Dispose()
        Form1.Form1_ProbarLbl2.Text = "Done"
        Form1.Form1_ProbarLbl2.Refresh()
    End Sub

    ''' <summary>
    ''' Maps a scheme code to its id using the first matching row. A null code is sent as an empty
    ''' string, and 72 is returned when no row matches.
    ''' </summary>
    Public Shared Function GetSchemeID(ByVal xPlanNo As String) As Integer
        Dim ds As New DataSet

        Dim daGetPlan As New SqlDataAdapter("Select id From tblSchemeTable where tSchemeCode = @SchemeCode", My.Settings.conClaims)
        daGetPlan.SelectCommand.Parameters.AddWithValue("@SchemeCode", If(xPlanNo, String.Empty))
        daGetPlan.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then
            Dim xSchmID As Integer = ds.Tables(0).Rows(0).Item("id")
            ds.Dispose()
            Return xSchmID
        End If
        ds.Dispose()
        Return 72
    End Function

    ''' <summary>
    ''' The argument is matched against MemberSchemeID (PostClaims passes the member scheme id) and
    ''' only 'Cur' links count. "SchemeCode" returns tSchemeCode converted to Integer, and any other
    ''' return type gives FK_SchemeID. 0 means no current link.
    ''' </summary>
    Public Shared Function GetSchemeByMember(xMemberNo As String, xReturnType As String) As Integer
        Dim ds As New DataSet

        Dim daGetPlan As New SqlDataAdapter("Select FK_SchemeID, tSchemeCode From lstMemberDependant where MemberSchemeID = @MemberSchemeID AND tStatus = 'Cur'", My.Settings.conClaims)
        daGetPlan.SelectCommand.Parameters.AddWithValue("@MemberSchemeID", If(xMemberNo, String.Empty))
        daGetPlan.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then
            If xReturnType = "SchemeCode" Then
                Dim xSchmID As Integer = ds.Tables(0).Rows(0).Item("tSchemeCode")
                ds.Dispose()
                Return xSchmID
            Else
                Dim xSchmID As Integer = ds.Tables(0).Rows(0).Item("FK_SchemeID")
                ds.Dispose()
                Return xSchmID
            End If
        End If
        ds.Dispose()
        Return 0
    End Function

End Class
