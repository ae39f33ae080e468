' Validates imported EDIFACT claim headers held in EDIClaimInput and writes numeric error codes
' back to those rows. CheckHeaderErr selects the rows of a file or batch, fills in the scheme code
' from the member record, flags missing header fields and failed lookups, then passes the same
' file, batch and mode to CheckValidScheme, which flags schemes that are no longer current. Each
' pass loads rows into a DataSet through a SqlDataAdapter whose SqlCommandBuilder turns edited
' rows into updates, so codes persist only when that adapter's Update runs.
' CheckImportDuplications works separately on a batch, comparing the line items of header pairs
' listed in lstImportDuplications and marking the first header 910 when they match. Codes used are
' 900 for a missing field, 950 to 953 for failed lookups and 949 for an out-of-date scheme.
Imports System.Data.SqlClient
Imports iToothSharedCode.EDIFunctions

Partial Public Class ReadEDIFACT

    ''' <summary>
    ''' With xReValidate False, earlier error codes are cleared first and rows without a code are
    ''' checked; with it True, only rows in the batch that already carry a code are selected and the
    ''' final lookup pass writes nothing to them. An empty batch number switches selection to the
    ''' file name.
    ''' </summary>
    Public Shared Sub CheckHeaderErr(ByVal xFileName As String, ByVal xBatchNo As String, Optional ByVal xReValidate As Boolean = False)
        Dim v_ds As New DataSet
        Dim v_da, v_da1, v_da2, v_da3 As SqlDataAdapter
        Dim v_i, v_d, v_l, v_m, v_n As Integer
        Dim v_cb, v_cbOri As SqlCommandBuilder

        If Not xReValidate Then
            If String.IsNullOrEmpty(xBatchNo) Then
                ' Fill runs this UPDATE as its select command, so clearing the codes happens here,
                ' before the "txtErrCode Is Null" selection below picks the rows back up.
                v_da1 = New SqlDataAdapter("Update EDIClaimInput Set txtErrCode = Null Where txtFileName = @FileName", My.Settings.conSTR)
                v_da1.SelectCommand.Parameters.AddWithValue("@FileName", If(xFileName, String.Empty))
            Else
                v_da1 = New SqlDataAdapter("Update EDIClaimInput Set txtErrCode = Null Where txtBatchNo = @BatchNo", My.Settings.conSTR)
                v_da1.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
            End If
            v_cbOri = New SqlCommandBuilder(v_da1)
            v_da1.Fill(v_ds, "EDIClaims")
        End If

        Dim VChkItems(3, 3) As Object
        Dim vPOb As Integer
        Dim vIPtr As Object

        v_da = New SqlDataAdapter()
        'Populate the EDIClaimInput Data table
        If xReValidate Then
            v_da = New SqlDataAdapter("Select * From  EDIClaimInput Where txtErrCode Is Not Null and txtBatchNo = @BatchNo", My.Settings.conSTR)
            v_da.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
        Else
            If String.IsNullOrEmpty(xBatchNo) Then
                v_da = New SqlDataAdapter("Select * From  EDIClaimInput Where txtErrCode Is Null and txtFileName = @FileName", My.Settings.conSTR)
                v_da.SelectCommand.Parameters.AddWithValue("@FileName", If(xFileName, String.Empty))
            Else
                v_da = New SqlDataAdapter("Select * From  EDIClaimInput Where txtErrCode Is Null and txtBatchNo = @BatchNo", My.Settings.conSTR)
                v_da.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
            End If
        End If
        v_da.Fill(v_ds, "EDIClaims")
        ' The builder derives the UPDATE used by v_da.Update from this SELECT, which needs the key
        ' column returned by "Select *".
        v_cb = New SqlCommandBuilder(v_da)

        v_n = v_ds.Tables("EDIClaims").Rows.Count

        'set the checklist values for the header items checks
        '[0]Field Name, [1]Memory Variable, [2] Table,  [3]Field Name
        VChkItems(0, 0) = "NAD_MedPlanNo" : VChkItems(0, 2) = "tblSchemeTable" : VChkItems(0, 3) = "tSchemeCode"
        VChkItems(1, 0) = "NAD_MemberNo" : VChkItems(1, 2) = "tblMemScheme" : VChkItems(1, 3) = "tMemNumber"
        VChkItems(2, 0) = "NAD_SupplierNo" : VChkItems(2, 2) = "tblMHCP" : VChkItems(2, 3) = "nGrpPracNo"
        VChkItems(3, 0) = "NAD_TreatingDr" : VChkItems(3, 2) = "tblMHCP" : VChkItems(3, 3) = "nPracNo"
        ' vPOb is 3, the last checklist row, so both check loops cover all four header fields.
        vPOb = VChkItems.GetUpperBound(0)

        ' Current member records from the claims database; column 0 is id, which the loop below
        ' reads as y_MemNo.
        v_da3 = New SqlDataAdapter("Select id, tMemNumber, FK_SchemeID From tblMemScheme Where tStatus = 'Cur' Order by tMemNumber Desc", My.Settings.conClaims)
        v_da3.Fill(v_ds, "tblMemScheme")

        'Write the Scheme Code to EDI Claims table
        Dim y_srch As String
        Dim y_rows() As Object
        Dim y_Scheme, y_MemNo As String
        Dim y_row As DataRow


        For v_i = 0 To v_n - 1
            ' Only rows that carry a member number get a scheme code derived here.
            If Len(MNS(v_ds.Tables("EDIClaims").Rows(v_i).Item("NAD_MemberNo"))) > 0 Then
                y_Scheme = Nothing
                y_srch = "tMemNumber = '" & v_ds.Tables("EDIClaims").Rows(v_i).Item("NAD_MemberNo") & "'"
                y_rows = v_ds.Tables("tblMemScheme").Select(y_srch, "", DataViewRowState.CurrentRows)
                If y_rows.Length > 0 Then
                    ' ItemArray(0) is the id of the first match, so y_MemNo holds a member record
                    ' id, not the member number.
                    y_MemNo = y_rows(0).ItemArray(0)
                Else
                    y_MemNo = String.Empty
                End If

                If String.IsNullOrEmpty(y_MemNo) Then ' we do however need to check whether the schemes' DateTo has passed
                    ' With no current membership, the scheme comes from
                    ' GetNonCurrentSchemeByMember; a result of 0 gives error 950, any other result
                    ' becomes the row's scheme code.
                    y_Scheme = GetNonCurrentSchemeByMember(v_ds.Tables("EDIClaims").Rows(v_i).Item("NAD_MemberNo"), "SchemeCode")
                    If y_Scheme = 0 Then
                        v_ds.Tables("EDIClaims").Rows(v_i).Item("txtErrCode") = "950"
                    Else
                        v_ds.Tables("EDIClaims").Rows(v_i).Item("NAD_MedPlanNo") = y_Scheme
                    End If
                Else
                    'This is not the first time the claim has been imported so we can find the scheme from the member record
                    y_Scheme = GetSchemeByMember(y_MemNo, "SchemeCode")
                    If Not String.IsNullOrEmpty(y_Scheme) Then v_ds.Tables("EDIClaims").Rows(v_i).Item("NAD_MedPlanNo") = y_Scheme
                End If
            End If
        Next

        'Check the header items are populated
        For v_i = 0 To vPOb
            For v_d = 0 To v_n - 1

                ' A row missing several fields still ends with the single code 900, and an empty
                ' treating doctor gives no error at all.
                If Len(MNS(v_ds.Tables("EDIClaims").Rows(v_d).Item(VChkItems(v_i, 0)))) < 1 Then
                    If VChkItems(v_i, 3) = "nPracNo" Then
                        'Don't write any error for missing Provider number as this may be a group practice claim where header does not specify an individual service
                    Else
                        v_ds.Tables("EDIClaims").Rows(v_d).Item("txtErrCode") = "900"
                    End If
                Else
                    VChkItems(v_i, 1) = v_ds.Tables("EDIClaims").Rows(v_d).Item(VChkItems(v_i, 0))
                End If

            Next
        Next

        Try
            ' Saves the 900 and 950 codes and any scheme codes before the lookup pass reads the
            ' rows again.
            v_da.Update(v_ds, "EDIClaims")
        Catch ex As Exception
            MsgBox("Problem loading Errors" & ex.ToString)
        End Try


        v_ds.Tables("EDIClaims").Clear()
        ' Clear comes first because Fill adds to the existing table. The same SELECT runs again,
        ' so in normal mode rows just given 900 or 950 no longer match "txtErrCode Is Null" and
        ' are not looked up; in revalidate mode they stay.
        v_da.Fill(v_ds, "EDIClaims")
        v_n = v_ds.Tables("EDIClaims").Rows.Count

        Dim vErrCode As String
        Dim vFldVal As String
        Dim vNum As String
        Dim vQMResult As String

        ' Progress on Form1 is shown as "done of total" and refreshed so it updates during the
        ' loop.
        Form1.Form1_ProbarLbl2.Text = "0" & " of " & v_n
        Form1.Form1_ProbarLbl2.Refresh()

        'Continue with the rest of the header item checks
        For v_d = 0 To v_n - 1

            vErrCode = String.Empty
            For v_i = 0 To vPOb
                vFldVal = MNS(v_ds.Tables("EDIClaims").Rows(v_d).Item(VChkItems(v_i, 0)))
                ' An empty treating doctor is skipped here too, matching the first pass.
                If VChkItems(v_i, 0) = "NAD_TreatingDr" And String.IsNullOrEmpty(MNS(v_ds.Tables("EDIClaims").Rows(v_d).Item(VChkItems(v_i, 0)))) Then
                    GoTo Next_v_i
                End If
                vNum = vFldVal

                vNum = Trim(vNum)
                If VChkItems(v_i, 3) = "nGrpPracNo" Or VChkItems(v_i, 3) = "nPracNo" Then
                    ' Practice numbers keep only their last seven characters, then lose leading
                    ' zeros: "0012345678" becomes "2345678", and "0001234" becomes "1234".
                    If Len(vNum) > 7 Then
                        vNum = vNum.Substring(Len(vNum) - 7, 7)
                    End If
                End If
                vNum = vNum.TrimStart("0"c)

                vQMResult = bdQuickFind(My.Settings.conClaims, VChkItems(v_i, 3), v_ds.Tables("EDIClaims").Rows(v_d).Item(VChkItems(v_i, 0)), VChkItems(v_i, 2), "", "")
                ' The lookup uses the normalised number; an empty result picks the code for that
                ' field. Later failing checks overwrite earlier ones, so a row whose scheme and
                ' supplier both fail ends with 952.
                If bdQuickFind(My.Settings.conClaims, VChkItems(v_i, 3), vNum, VChkItems(v_i, 2), "", "") = vbNullString Then
                    Select Case VChkItems(v_i, 3)
                        Case "tSchemeCode"
                            vErrCode = "950"
                        Case "tMemNumber"
                            vErrCode = "951"
                        Case "nGrpPracNo"
                            vErrCode = "952"
                        Case "nPracNo"
                            vErrCode = "953"
                    End Select
                End If

Next_v_i:
            Next

            ' Codes and the update stamp are written only in normal mode; a row that passes every
            ' lookup gets only the stamp.
            If Not xReValidate Then
                If String.IsNullOrEmpty(vErrCode) Then
                    v_ds.Tables("EDIClaims").Rows(v_d).Item("dteUpdateDate") = Now()
                    v_ds.Tables("EDIClaims").Rows(v_d).Item("txtUpdateUser") = My.User.Name
                Else
                    v_ds.Tables("EDIClaims").Rows(v_d).Item("txtErrCode") = vErrCode
                    v_ds.Tables("EDIClaims").Rows(v_d).Item("dteUpdateDate") = Now()
                    v_ds.Tables("EDIClaims").Rows(v_d).Item("txtUpdateUser") = My.User.Name
                End If
            End If

            Form1.Form1_ProbarLbl2.Text = v_d + 1 & " of " & v_n
            Form1.Form1_ProbarLbl2.Refresh()

        Next

        Try
            ' Persists the lookup codes and stamps before the scheme pass reloads the rows.
            v_da.Update(v_ds, "EDIClaims")
        Catch ex As Exception
            MsgBox("Problem loading Errors" & ex.ToString)
        End Try


        v_ds.Dispose()

        ' Runs after this DataSet is disposed, with the same file, batch and mode, and loads its
        ' own rows.
        CheckValidScheme(xFileName, xBatchNo, xReValidate)

    End Sub

    ''' <summary>
    ''' Selects every row with a scheme code, whatever error it already has, ordered by scheme so
    ''' rows of one scheme are adjacent.
    ''' </summary>
    Public Shared Sub CheckValidScheme(ByVal xFileName As String, ByVal xBatchNo As String, Optional ByVal xReValidate As Boolean = False)
        Dim v_ds As New DataSet
        Dim v_da, v_da1 As SqlDataAdapter
        Dim v_cb As SqlCommandBuilder

        'Populate the EDIClaimInput Data table
        If xReValidate Then
            v_da = New SqlDataAdapter("Select * From  EDIClaimInput Where NAD_MedPlanNo is not null and txtBatchNo = @BatchNo Order by NAD_MedPlanNo", My.Settings.conSTR)
            v_da.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
        Else
            If String.IsNullOrEmpty(xBatchNo) Then
                v_da = New SqlDataAdapter("Select * From  EDIClaimInput Where NAD_MedPlanNo is not null and txtFileName = @FileName Order by NAD_MedPlanNo", My.Settings.conSTR)
                v_da.SelectCommand.Parameters.AddWithValue("@FileName", If(xFileName, String.Empty))
            Else
                v_da = New SqlDataAdapter("Select * From  EDIClaimInput Where NAD_MedPlanNo is not null and txtBatchNo = @BatchNo Order by NAD_MedPlanNo", My.Settings.conSTR)
                v_da.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
            End If
        End If
        v_da.Fill(v_ds, "EDIClaims")
        v_cb = New SqlCommandBuilder(v_da)

        Dim V_rows As Object
        Dim vVSchemes As String
        Dim vCurScheme As String
        Dim vErr As Boolean
        Dim v_row As DataRow
        Dim vDateTo As String

        Dim xy(4) As String
        ' Builds year-month-day with hyphens and no zero padding on month or day, and places it in
        ' the SQL as a string literal compared with dDateTo.
        xy(0) = Year(Date.Now).ToString() : xy(1) = "-" : xy(2) = Month(Date.Now).ToString() : xy(3) = "-" : xy(4) = Date.Now.Day.ToString()
        vDateTo = String.Concat(xy)


        'Check for Invalid Scheme Error
        v_da1 = New SqlDataAdapter("Select * From  tblSchemeTable Where dDateTo > '" & vDateTo & "'", My.Settings.conClaims)
        v_da1.Fill(v_ds, "ValidScheme")

        ' vErr is True when the scheme is valid and False when it is not.
        vErr = True

        'get the scheme for the first line
        vCurScheme = ""
        If v_ds.Tables("EDIClaims").Rows.Count > 0 Then
            'get the scheme for the first line
            vCurScheme = v_ds.Tables("EDIClaims").Rows(0).Item("Nad_MedPlanNo")
            V_rows = v_ds.Tables("ValidScheme").Select("tSchemeCode = '" & vCurScheme & "'")
            'check that the first line has a valid scheme
            If V_rows.length = 0 Then vErr = False Else vErr = True
        Else
            'If v_ds.Tables("EDIClaims") has no claim lines
            'assume that there is an error already on the header
            vErr = False
        End If

        ' Rows whose scheme equals the first row's skip the lookup and reuse vErr; the ordering
        ' puts them first, so vErr still holds the first row's result while they are read, and
        ' each other row triggers its own lookup.
        For Each v_row In v_ds.Tables("EDIClaims").Rows

            If v_row.Item("NAD_MedPlanNo").ToString <> vCurScheme Then
                'check if other lines have a match
                V_rows = v_ds.Tables("ValidScheme").Select("tSchemeCode = '" & v_row.Item("NAD_MedPlanNo").ToString & "'")
                'check that this line has a valid scheme
                If V_rows.length = 0 Then vErr = False Else vErr = True
            End If
            'mark the line if its scheme is invalid
            If Not vErr Then
                ' Any code the row already had is replaced by 949.
                v_row.Item("txtErrCode") = "949"
            End If

        Next

        Try
            ' Saves the 949 codes through the builder's generated update.
            v_da.Update(v_ds, "EDIClaims")
        Catch ex As Exception
            MsgBox("Problem loading Errors" & ex.ToString)
        End Try

        v_ds.Dispose()
    End Sub

    ''' <summary>
    ''' Each entry in lstImportDuplications names a header key in the batch; the first two matching
    ''' headers are compared line by line, and when all their lines agree the first gets code 910.
    ''' </summary>
    Public Shared Sub CheckImportDuplications(ByVal xBatchNo As String)

        Dim v_ds As New DataSet

        Dim v_da As New SqlDataAdapter("Select * From lstImportDuplications Where txtBatchNo = @BatchNo order by Interchange_Number", My.Settings.conSTR)
        v_da.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
        v_da.Fill(v_ds, "Dups")

        Dim v_sqlstr As String

        Dim v_cx As Integer
        Dim v_dateRcvd As String

        Dim v_a, v_n As Integer
        Dim v_l As Integer
        Dim v_b As Integer
        Dim v_FileName As String
        Dim v_MemberNo As String
        Dim v_SuppNo As String
        Dim v_IntNo As String
        Dim v_InID As Integer
        Dim v_seq, v_SeqB As String
        Dim v_da1 As SqlDataAdapter
        Dim v_da2 As SqlDataAdapter
        Dim v_result, v_result2 As Integer
        Dim vResub As Boolean
        Dim vDups As Boolean
        Dim v_scrap As Integer
        Dim v_crit As String
        Dim v_rows As Integer
        Dim V_A1, V_B1 As DataRow
        Dim V_C, V_Maxc As Integer
        Dim V_sqlstr2 As String

        'Loop Through all the duplicates to see if there is actually duplications
        v_n = v_ds.Tables("Dups").Rows.Count

        For v_a = 0 To v_n - 1
            vDups = True
            vResub = True

            ' File name, member, supplier and interchange number together form the key used to
            ' find the duplicated headers.
            v_FileName = v_ds.Tables("Dups").Rows(v_a).Item("txtFileName")
            v_MemberNo = v_ds.Tables("Dups").Rows(v_a).Item("NAD_MemberNo")
            v_SuppNo = v_ds.Tables("Dups").Rows(v_a).Item("NAD_SupplierNo")
            v_IntNo = v_ds.Tables("Dups").Rows(v_a).Item("Interchange_Number")

            v_da1 = New SqlDataAdapter("Select * From EDIClaimInput Where txtBatchNo = @BatchNo and txtFileName = @FileName and NAD_MemberNo = @MemberNo and NAD_SupplierNo = @SupplierNo and Interchange_Number = @IntNo", My.Settings.conSTR)
            v_da1.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
            v_da1.SelectCommand.Parameters.AddWithValue("@FileName", v_FileName)
            v_da1.SelectCommand.Parameters.AddWithValue("@MemberNo", v_MemberNo)
            v_da1.SelectCommand.Parameters.AddWithValue("@SupplierNo", v_SuppNo)
            v_da1.SelectCommand.Parameters.AddWithValue("@IntNo", v_IntNo)
            ' Needs at least two matching headers; Rows(0) and Rows(1) are the pair compared, in
            ' the order Fill returns them.
            v_da1.Fill(v_ds, "HeaderDups")
            v_b = v_ds.Tables("HeaderDups").Rows.Count
            v_InID = v_ds.Tables("HeaderDups").Rows(0).Item("id")
            v_l = v_ds.Tables("HeaderDups").Rows(1).Item("id")

            'check header dependents match
            v_da2 = New SqlDataAdapter("Select * From tblEDILineItems Where FK_EDIClaimInputID = " & v_InID & " or FK_EDIClaimInputID = " & v_l & " Order by Case When FK_EDIClaimInputID = " & v_InID & " Then 0 Else 1 End, id", My.Settings.conSTR)
            v_da2.Fill(v_ds, "DetailDups")
            v_result2 = v_ds.Tables("DetailDups").Rows.Count

            ' Count(id) for each header; differing line counts mean the pair are not duplicates.
            v_result = v_ds.Tables("detailDups").Compute("Count(id)", "FK_EDIClaimInputID = " & v_InID)
            v_scrap = v_ds.Tables("detailDups").Compute("Count(id)", "FK_EDIClaimInputID = " & v_l)
            'they must have the same number of invoice lines
            If v_result <> v_scrap Then
                vDups = False
            End If

            ' The dependant number comes from the first header's first line, and both headers must
            ' have the same number of lines for it.
            v_crit = " and RFF_DependantNo = '" & v_ds.Tables("DetailDups").Rows(0).Item("RFF_DependantNo") & "'"
            v_result = v_ds.Tables("detailDups").Compute("Count(id)", "FK_EDIClaimInputID = " & v_InID & v_crit)
            v_scrap = v_ds.Tables("detailDups").Compute("Count(id)", "FK_EDIClaimInputID = " & v_l & v_crit)
            'they must have the same number of invoices/opening clients
            If v_result <> v_scrap Then
                vDups = False
            End If

            'in this part cycle through the records and compare records

            v_rows = v_result2 / 2
            ' v_rows is half the fetched lines; when vDups holds, both headers have equal counts,
            ' so the total is even.
            If vDups Then

                ' Line c is paired with line c + v_rows: with six lines, 0 pairs with 3, 1 with 4
                ' and 2 with 5.
                For v_c = 0 To v_rows - 1
                    V_A1 = v_ds.Tables("DetailDups").Rows(v_c)
                    ' Row c is paired with row c + v_rows. The order by reads all lines of v_InID
                    ' into DetailDups before those of v_l.
                    V_B1 = v_ds.Tables("DetailDups").Rows(v_c + v_rows)
                    ' After the first mismatch vResub stays False and no further pairs are
                    ' compared.
                    If vResub Then
                        vResub = CompareRows(V_A1, V_B1)
                    End If
                Next

                v_sqlstr = "txtBatchNo = '" & xBatchNo & "' and txtFileName = '" & v_FileName & "' and NAD_MemberNo = '" & v_MemberNo & "' and NAD_SupplierNo = '" & v_SuppNo & "' and Interchange_Number = '" & v_IntNo & "'"

                'Skip past the other rows of the same record
                v_result = v_ds.Tables("Dups").Compute("Count(txtFileName)", v_sqlstr)
                ' Adds the key's extra entries in Dups to v_a: a key listed twice moves v_a on by
                ' one more, so its second entry is not processed again.
                v_a = v_a + (v_result - 1)
                ' Fill appends, so the line table is emptied before the next key's lines are
                ' loaded.
                v_ds.Tables("detailDups").Clear()

                'Update the EDI Claims table to write the errorcode
                If vResub Then

                    Dim dreader As SqlDataReader

                    'Update EDI Claims
                    Dim v_cmdq As String = "Update EDIClaimInput set txtErrCode = '910' where id = " & v_InID
                    ' Only the first header, v_InID, is marked 910; the second header is left as
                    ' it is.
                    Dim v_con As New SqlConnection(My.Settings.conSTR)
                    Dim v_cmd As New SqlCommand(v_cmdq, v_con)
                    v_con.Open()
                    v_cmd.ExecuteNonQuery()
                    v_con.Close()

                End If

            Else

                v_ds.Tables("detailDups").Clear()

            End If

            ' Emptying HeaderDups makes Rows(0) and Rows(1) refer to the next key's headers after
            ' the next Fill.
            v_ds.Tables("Headerdups").Clear()

        Next

    End Sub


    ''' <summary>
    ''' Returns True only when every compared column has equal values after both sides pass through
    ''' MNS.
    ''' </summary>
    Private Shared Function CompareRows(ByVal RowA As DataRow, ByVal Rowb As DataRow) As Boolean

        ' The end bound Count - 4 also leaves out the last three columns: with 20 columns, indices
        ' 5 to 16 are compared.
        For v_c As Integer = 5 To RowA.Table.Columns.Count - 4 'Start at item no 5 to not include Invoice lines that will be unique to each invoice
            If MNS(RowA(v_c)) <> MNS(Rowb(v_c)) Then Return False
        Next

        Return True
    End Function

End Class
