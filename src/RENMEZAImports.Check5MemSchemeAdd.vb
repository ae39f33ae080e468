' Reconciles one fund's current members in tblMemScheme against the imported rows in
' tmpMemberList, then writes the differences back through data adapters. Main-member rows from the
' file and the current members are walked as two lists sorted descending. Unmatched current
' members go to ResignMember, and file members not found in tblMemScheme are queued as
' pipe-delimited strings. Queued members are inserted with status Add and read back to get their
' database ids. They then get dependant rows built from the file and are switched to Cur. Progress
' goes to Form1's bar and labels, and outcomes go to xDic and xMemberLoadContinue.
Imports System.Data.SqlClient
Imports RenleFen.ClaimsValidations

Partial Public Class RENMEZAImports
    ''' <summary>
    ''' Only the last path segment of xFile is used: it is shown in the labels and stamped on added
    ''' and resigned rows. Auto only adds a console count after the final update succeeds.
    ''' </summary>
    Public Shared Sub Check5MemSchemeAdd(ByVal xFile As String, ByVal xFund As String, Optional ByVal Auto As Boolean = False)
        Dim strFile As String = xFile
        Dim dtsAll As DataSet
        Dim dviMainMember, dviMembers, dviCurMember, dviNewMember As DataView
        Dim i, MMCounter, Counter As Integer
        Dim strSQL As String
        Dim adpTempMember, adpMembers, adpBeneficieries As SqlDataAdapter
        Dim streamSQL As SqlConnection
        Dim MainMembers As ArrayList
        Dim intSecs As Long
        Dim strTempFileParts As Object
        Dim arlMemTbd, arlMemNTbd As ArrayList
        Dim intSuccessFull As Integer
        Dim blnResults As Boolean
        Dim DtM As Date
        Dim xPos As Integer
        Dim drvClaim, dtrs As DataRowView
        Dim ex As IndexOutOfRangeException
        Dim xFind As String
        Dim ex1 As Exception
        Dim x As Integer
        Dim xNewMember As DataRowView
        Dim arlMembers As Object
        Dim tmpbuilder As SqlCommandBuilder
        Dim ex2 As Exception
        Dim dviTempMembers As DataView
        Dim intMainPosition As Integer
        Dim xBen_row As DataRowView
        Dim strMemberTypes As String
        Dim dmcomm As Date
        Dim DepB As Date
        Dim dtm1 As Date
        Dim ex3 As Exception
        Dim xMemListCurrentRow As DataRowView
        Dim ex4 As Exception
        ' Splitting on backslash leaves the file name as the last element. A value with no
        ' backslash yields one element holding the whole string.
        strTempFileParts = strFile.Split("\")

        dtsAll = New DataSet

        'select everything from the member import table into a data adapter
        ' create a seperate data adapter to check if a member exists on the data base

        streamSQL = New SqlConnection(My.Settings.conClaims)
        ' The connection is never opened here, so each Fill and Update opens and closes it itself.
        adpTempMember = New SqlDataAdapter("Select * from tmpMemberList", streamSQL)
        Dim Svr As String
        Svr = streamSQL.ConnectionString

        ' On one named machine, the host placeholder in the connection string is replaced before
        ' any Fill. All three adapters share this connection object, so the change reaches each of
        ' them.
        If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
            Svr = streamSQL.ConnectionString.Replace("DATABASESERVER", "TelderixServer")
        End If
        streamSQL.ConnectionString = Svr

        ' intSuccessFull counts every file row, whatever its dependant type, and only sizes the
        ' progress bar.
        adpTempMember.Fill(dtsAll, "tmpImport")
        intSuccessFull = dtsAll.Tables("tmpImport").Rows.Count


        strSQL = "Select * FROM tblMemScheme Where tFund = @Fund and tblMemScheme.tStatus = 'Cur'  and tMemNumber <> '8'"
        adpMembers = New SqlDataAdapter(strSQL, streamSQL)
        ' A Nothing fund is sent as an empty string rather than as a missing parameter value.
        adpMembers.SelectCommand.Parameters.AddWithValue("@Fund", If(xFund, String.Empty))
        adpMembers.Fill(dtsAll, "CurrentMembers")

        strSQL = "Select * from tblMemDetails"
        adpBeneficieries = New SqlDataAdapter(strSQL, streamSQL)
        ' All of tblMemDetails is loaded regardless of fund, so ResignMember can filter dependants
        ' by member id and new dependants can be appended to the same table.
        adpBeneficieries.Fill(dtsAll, "CurrentBeneficieries")

        Form1.From1_ProgBar.Minimum = 0
        Form1.From1_ProgBar.Maximum = intSuccessFull + 1
        Form1.From1_ProgBar.Value = 0

        Form1.Form1_ProbarLbl1.Text = "Updating main members from file " & strTempFileParts(strTempFileParts.length - 1) & "...."
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Text = "...."
        Form1.Form1_ProbarLbl2.Refresh()

        ' Only 'H' rows take part in matching. Both views sort by fund or scheme, then member
        ' number descending, so the cursor walk below can advance both lists in step.
        dviMainMember = New DataView(dtsAll.Tables("tmpImport"), "[Dependant Type] = 'H'", "[FundNumber],[Membership Number] Desc", DataViewRowState.CurrentRows)
        dviMembers = New DataView(dtsAll.Tables("CurrentMembers"), "", " FK_SchemeID, [tMemNumber] Desc", DataViewRowState.CurrentRows)

        arlMemNTbd = New ArrayList
        arlMemTbd = New ArrayList
        MainMembers = New ArrayList

        DtM = Now
        blnResults = True


        ' With no current members for the fund, the sub returns before anything is queued, so
        ' nothing from the file is added either.
        If dtsAll.Tables("CurrentMembers").Rows.Count = 0 Then Exit Sub
        For i = 0 To dviMainMember.Count - 1
            drvClaim = dviMainMember.Item(i)
            dtrs = Nothing
            Try
                ' xPos is the cursor into dviMembers. Once it runs past the last current member,
                ' the indexer throws and every remaining file row is then compared against that
                ' last current member.
                dtrs = dviMembers.Item(xPos)
            Catch ex
                dtrs = dviMembers.Item(dviMembers.Count - 1)
            End Try
            MMCounter = MMCounter + 1

            Counter += 1

            ' A row with a null first column is only logged: it is neither matched nor queued, and
            ' the cursor stays where it is.
            If IsDBNull(drvClaim.Item(0)) Then
                Console.WriteLine("Member with an unknown option or fund encountered - " & drvClaim.Item(4) & "/" & drvClaim.Item(0))
            Else
                ' Columns are compared by ordinal: file column 4 against member column 2, and file
                ' column 0 against member column 1. A match advances the cursor.
                If drvClaim.Item(4) = dtrs.Item(2) And drvClaim.Item(0) = dtrs.Item(1) Then
                    xPos += 1
                    blnResults = True
                    MainMembers.Add(drvClaim.Item(4))
                    Counter = MMCounter
                    Console.WriteLine(i.ToString & " " & dtrs.Item(2))
                Else
                    ' Example: current members 300, 200, 100 and file rows 300, 100. Row 300
                    ' matches and xPos becomes 1. Row 100 is compared with 200 and does not match;
                    ' it is found in tblMemScheme, so 200 is resigned, xPos becomes 2, the row is
                    ' retried and then matches 100.
                    xFind = FindMemberScheme(drvClaim.Item(4), drvClaim.Item(0)) 'Find main in tblMemScheme
                    If String.IsNullOrEmpty(xFind) Then 'Add new main member
                        Try
                            ' Positions 0 to 7 of this string are read back by index after Split
                            ' in both later loops, so this field order fixes them.
                            arlMemNTbd.Add(drvClaim.Item(4) & "|" & drvClaim.Item("FundNumber") & "|" & drvClaim.Item("Membership Number") & "|" & drvClaim.Item("Dependant Surname") & "|" & drvClaim.Item("Dependant First Name") & "|" & drvClaim.Item("Dependant Second Names") & "|" & drvClaim.Item("Dependant Initials") & "|" _
                        & drvClaim.Item("Policy Start Date"))

                            Console.WriteLine("Added member - " & drvClaim.Item(4) & "/" & drvClaim.Item(0))
                        Catch ex1
                            Throw ex1

                        End Try
                    ElseIf xPos < dviMembers.Count Then
                        ' Decrementing i makes the For loop revisit the same file row against the
                        ' next current member instead of skipping it.
                        ResignMember(dtrs, arlMemTbd, strTempFileParts(strTempFileParts.length - 1), xFund, dtsAll.Tables("CurrentBeneficieries"))
                        xPos += 1
                        i -= 1
                    End If
                End If
            End If
        Next

        ' Current members left after the last file row are missing from the file.
        Do While xPos < dviMembers.Count
            ' ResignMember edits rows of the DataView and the dependants table in place. Those
            ' edits go out with the first Update.
            ResignMember(dviMembers.Item(xPos), arlMemTbd, strTempFileParts(strTempFileParts.length - 1), xFund, dtsAll.Tables("CurrentBeneficieries"))
            xPos += 1
        Loop

        intSecs = DateDiff(DateInterval.Second, DtM, Now)

        'Add to databases
        i = 0
        For i = 0 To arlMemNTbd.Count - 1
            arlMembers = arlMemNTbd.Item(i).ToString.Split("|")

            ' The stored status is Add so that the reload after the first Update can select
            ' exactly these rows.
            xNewMember = dviMembers.AddNew
            xNewMember("tMemNumber") = arlMembers(0)
            xNewMember("FK_SchemeID") = arlMembers(1)
            xNewMember("tMM_Surname") = StrConv(arlMembers(3), VbStrConv.ProperCase)
            xNewMember("tMM_Name") = StrConv(arlMembers(4), VbStrConv.ProperCase) & " " & StrConv(arlMembers(5), VbStrConv.ProperCase)
            xNewMember("tMM_Initials") = arlMembers(6)
            xNewMember("txtImportFile") = strTempFileParts(strTempFileParts.length - 1)
            xNewMember("dLogDate") = Now
            xNewMember("tStatus") = "Add"
            xNewMember("dtePolicyStart") = arlMembers(7)
            xNewMember("tFund") = xFund
        Next
        ' A DataView holds only one pending new row, and AddNew commits the previous one. This
        ' call therefore commits the last member from the loop and leaves an empty pending row
        ' that is not in the table.
        dviMembers.AddNew()
        Try
            ' The command builder derives insert and update commands from the SELECT * query.
            ' Queued members are inserted and resigned members are updated. Any failure aborts
            ' before dependants are built.
            tmpbuilder = New SqlCommandBuilder(adpMembers)
            adpMembers.Update(dtsAll, "CurrentMembers")

            tmpbuilder = New SqlCommandBuilder(adpBeneficieries)
            adpBeneficieries.Update(dtsAll, "CurrentBeneficieries")
        Catch ex2
            Form1.Form1_ProbarLbl1.Text = "Could not update database - Program aborted (Msg 1)"
            xMemberLoadContinue = False
            Exit Sub
        End Try
        'Add dependants

        i = 0

        ' The table is cleared and refilled with the Add rows so the just-inserted members carry
        ' their database-generated id column.
        dtsAll.Tables("CurrentMembers").Clear()
        strSQL = "Select * FROM tblMemScheme Where tFund = @Fund and tblMemScheme.tStatus = 'Add'"
        adpMembers.SelectCommand.CommandText = strSQL
        adpMembers.Fill(dtsAll, "CurrentMembers")

        dviCurMember = New DataView(dtsAll.Tables("CurrentMembers"), "", "", DataViewRowState.CurrentRows)
        Form1.Form1_ProbarLbl1.Text = "Adding dependants for new members"
        Form1.Form1_ProbarLbl1.Refresh()

        dviNewMember = New DataView(dtsAll.Tables("CurrentBeneficieries"), "", "", DataViewRowState.CurrentRows)

        Form1.From1_ProgBar.Minimum = 0
        Form1.From1_ProgBar.Maximum = arlMemNTbd.Count
        Form1.From1_ProgBar.Refresh()

        For i = 0 To arlMemNTbd.Count - 1
            arlMembers = arlMemNTbd.Item(i).ToString.Split("|")
            ' The membership number is quoted in the filter but FundNumber is not, so the fund
            ' text must be numeric. Every row of the family matches, including the 'H' row, so the
            ' main member also gets a Main dependant row.
            dviTempMembers = New DataView(dtsAll.Tables("tmpImport"), "[Membership Number] = '" & arlMembers(0) & "'" & " AND FundNumber = " & arlMembers(1), "", DataViewRowState.CurrentRows)

            MMCounter = dviTempMembers.Count
            dviCurMember = New DataView(dtsAll.Tables("CurrentMembers"), "tMemNumber = " & arlMembers(0) & " AND tStatus = 'Add'" & " AND fk_SchemeID = " & arlMembers(1), "", DataViewRowState.CurrentRows)
            ' The id is taken from the first reloaded row. An empty view makes Item(0) throw.
            intMainPosition = dviCurMember.Item(0).Item("id")

            For x = 0 To MMCounter - 1
                xBen_row = dviNewMember.AddNew

                xBen_row.Item("FK_MemberID") = intMainPosition
                xBen_row.Item("nDepID") = dviTempMembers.Item(x).Item("Dependant Number")

                strMemberTypes = "Unknown"
                ' Codes other than H, S and D leave the type as Unknown.
                If dviTempMembers.Item(x).Item("Dependant Type") = "H" Then strMemberTypes = "Main"
                If dviTempMembers.Item(x).Item("Dependant Type") = "S" Then strMemberTypes = "Spouse"
                If dviTempMembers.Item(x).Item("Dependant Type") = "D" Then strMemberTypes = "Dependant"
                xBen_row.Item("tMemType") = strMemberTypes

                xBen_row.Item("tSurname") = StrConv(dviTempMembers.Item(x).Item("Dependant Surname"), VbStrConv.ProperCase)
                xBen_row.Item("tNames") = Trim(StrConv(dviTempMembers.Item(x).Item("Dependant First Name"), VbStrConv.ProperCase) & " " & StrConv(dviTempMembers.Item(x).Item("Dependant Second Names"), VbStrConv.ProperCase))
                xBen_row.Item("tInitials") = dviTempMembers.Item(x).Item("Dependant Initials")

                ' Date.Parse uses the current culture. Text it cannot parse throws out of the sub,
                ' because nothing here catches it.
                dtm1 = Date.Parse(dviTempMembers.Item(x).Item("Dependant Birth Date"))
                ' Converting through a short date string leaves a Date with no time part, which
                ' the year and future checks then use.
                DepB = dtm1.ToShortDateString

                ' Years before 1950 or in the future, given with two digits, are rebuilt by
                ' inserting "19" after the seventh character, so 01-Feb-45 becomes 01-Feb-1945.
                ' Values shorter than nine characters make Substring throw.
                If (DepB.Year < 1950 Or DepB > Date.Today) AndAlso Not CStr(dviTempMembers.Item(x).Item("Dependant Birth Date")).Contains(CStr(DepB.Year)) Then
                    dmcomm = dviTempMembers.Item(x).Item("Dependant Birth Date").substring(0, 7) & "19" _
                    & dviTempMembers.Item(x).Item("Dependant Birth Date").substring(7, 2)
                    xBen_row.Item("dDOB") = dmcomm
                Else
                    xBen_row.Item("dDOB") = dviTempMembers.Item(x).Item("Dependant Birth Date")
                End If


                xBen_row.Item("dSchemeJoin") = dviTempMembers.Item(x).Item("Policy Start Date")
                xBen_row.Item("dSchemeBen") = dviTempMembers.Item(x).Item("Dependant On Date")
                xBen_row.Item("dSchemeBen") = dviTempMembers.Item(x).Item("Dependant On Date")

                Try
                    ' Every new dependant gets the same fixed, far-off exit date.
                    xBen_row.Item("dSchemeExit") = Date.Parse("2079-06-06")
                Catch ex3

                End Try

                xBen_row.Item("tIDNo") = dviTempMembers.Item(x).Item("Dependant ID Number")
                xBen_row.Item("tLogDate") = Now
                xBen_row.Item("tLogUser") = My.User.Name
                xBen_row.Item("tSchemeStatus") = "Active"
            Next
            ' After the last member, an extra AddNew commits the final pending dependant row, as
            ' the earlier call did for members.
            If i = arlMemNTbd.Count - 1 Then
                dviNewMember.AddNew()
            End If
            Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
            Form1.From1_ProgBar.Refresh()
            Form1.Form1_ProbarLbl2.Text = i + 1 & " of " & arlMemNTbd.Count
            Form1.Form1_ProbarLbl2.Refresh()
        Next
        i = 0
        'Update membership list to enable it to be used for more cases and change status so it becomes a current member
        dviCurMember = New DataView(dtsAll.Tables("CurrentMembers"), "", "", DataViewRowState.CurrentRows)
        ' Setting tStatus to Cur lets the next run's Cur query treat these as current members.
        For i = 0 To dviCurMember.Count - 1
            xMemListCurrentRow = dviMembers.Item(i)
            xMemListCurrentRow.Item("tStatus") = "Cur"
        Next
        Form1.Form1_ProbarLbl1.Text = "Updating database tblMemScheme..."
        Form1.Form1_ProbarLbl1.Refresh()

        Try

            ' This second Update sends the status changes and the new dependant rows. On failure,
            ' an abort entry goes to xDic and xMemberLoadContinue is cleared.
            adpMembers.Update(dtsAll, "CurrentMembers")
            adpBeneficieries.Update(dtsAll, "CurrentBeneficieries")
            xDic.Add("MainMembersAdded|" & arlMemNTbd.Count)

            If Auto Then
                Console.WriteLine("Main Members Added = " & arlMemNTbd.Count)
            End If

        Catch ex4
            Form1.Form1_ProbarLbl1.Text = "Could not update database - Program aborted (Msg 2)"
            xDic.Add("Program Aborted|" & 2)
            xMemberLoadContinue = False
            Exit Sub
        End Try

        streamSQL.Close()
        Form1.Form1_ProbarLbl2.Text = arlMemNTbd.Count & " New Main Members"
        Form1.Form1_ProbarLbl2.Refresh()
    End Sub

    ''' <summary>
    ''' Marks a current member missing from the file as resigned, and its dependants in
    ''' xDependants as left.
    ''' </summary>
    Private Shared Sub ResignMember(ByVal dtrs As DataRowView, ByVal arlMemTbd As ArrayList, ByVal xFileName As String, ByVal xFund As String, ByVal xDependants As DataTable)
        Dim xValue As String
        Dim dtrImportedDependancies As DataView
        Dim x, RowCount As Integer
        Dim xMember As DataRowView
        ' Columns are addressed by ordinal: column 2 is logged and recorded in arlMemTbd, and
        ' column 0 is used as the member id below.
        Console.WriteLine("Deleted - " & dtrs.Item(2) & "/" & dtrs.Item(1))
        arlMemTbd.Add(dtrs.Item(2))
        ' Stamps the file name prefixed with "(2) ", today's date, status Res, the current time
        ' and the fund into ordinals 7 to 12, skipping 10.
        dtrs.Item(7) = "(2) " & xFileName
        dtrs.Item(8) = Now.ToShortDateString
        dtrs.Item(9) = "Res"
        dtrs.Item(11) = Now
        dtrs.Item(12) = xFund

        ' The id is concatenated unquoted, so the filter compares FK_MemberID numerically.
        xValue = "FK_MemberID = " & dtrs(0)

        dtrImportedDependancies = New DataView(xDependants, xValue, "", DataViewRowState.CurrentRows)

        RowCount = dtrImportedDependancies.Count

        For x = 0 To RowCount - 1

            xMember = dtrImportedDependancies(x)

            ' Each dependant of the member gets a timestamp, status Left, a second timestamp and a
            ' fixed source label, again by ordinal.
            xMember.Item(11) = Now
            xMember.Item(12) = "Left"
            xMember.Item(19) = Now
            xMember.Item(20) = "iTooth Member Import"

        Next
    End Sub
End Class
