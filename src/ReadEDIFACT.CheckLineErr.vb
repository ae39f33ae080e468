' Validates the line items of one claim batch and writes error codes back to tblEDILineItems,
' showing progress on a label of Form1. CheckLineErr first resolves the batch number and clears
' earlier codes. It then flags lines with no birth date, saves them, and reloads only the lines
' that are still free of errors. Next it loads the batch's member/dependant rows, the claim
' headers and two dependant lists (active and not active). For each line it matches a dependant by
' member number and birth date, checks the tariff, lab and modifier codes and the unit count, and
' a last pass checks the treating practitioner number, with the shared DataSet n written back
' through adapter adp after each stage.
Imports System.Data.SqlClient
Imports System.Data
Imports System
Imports Ionic.Zip
Imports Ionic
Imports System.Security.Cryptography
Imports System.Windows.Forms



Partial Public Class ReadEDIFACT

    ''' <summary>
    ''' xBatchNo may be empty, in which case it is looked up from xFileName; the value "New" skips
    ''' the reset of existing codes. Codes are set on rows of n.Tables("EDIlines") in memory and
    ''' reach the database only through adp.Update. Any exception that no inner handler catches ends
    ''' the whole run and shows the start and end times.
    ''' </summary>
    Public Shared Sub CheckLineErr(ByVal xFileName As String, ByVal xBatchNo As String)
        ' Captured so the outer handler can show how long the run went before failing.
        Dim xStartprocess As DateTime = Now()

        Try
            Form1.Form1_ProbarLbl2.Text = "Starting ...."
            Form1.Form1_ProbarLbl2.Refresh()
            If String.IsNullOrEmpty(xBatchNo) = True Then
                ' Looks up the EDIClaimInput row for this file name and asks for txtBatchNo; the
                ' second "|"-separated field of the result is taken as the batch. An empty result
                ' leaves xBatchNo as it was, and the later queries then run with an empty batch
                ' parameter.
                Dim xDoc As String = bdQuickFind(My.Settings.conSTR, "txtFileName", xFileName, "EDIClaimInput", "", "", "txtBatchNo", Nothing)
                If xDoc <> String.Empty Then
                    Dim xdocParts() As String = xDoc.Split("|")
                    xBatchNo = xdocParts(1)
                End If
            End If

            Dim n As New DataSet

            ' Every line of the batch gets its old error code cleared, so the select below, which
            ' loads only lines whose txtErrCode is null, sees the whole batch again.
            If xBatchNo <> "New" Then

                ' The UPDATE runs through Fill, which executes the command text; it returns no
                ' rows, so the EDIlines table gains no data here.
                Dim adp2 As New SqlDataAdapter("Update tblEDILineItems Set txtErrCode = Null Where txtBatchNo = @BatchNo", My.Settings.conSTR)
                adp2.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
                Dim cmb2 As New SqlCommandBuilder(adp2)

                adp2.Fill(n, "EDIlines")
                Form1.Form1_ProbarLbl2.Text = "Error codes reset to zero"
                Form1.Form1_ProbarLbl2.Refresh()

            End If

            ' One entry of six slots; the loop below reads only the column name in slot 5, so the
            ' check covers RFF_BirthDate alone. GetUpperBound(0) is 0, so the outer loop runs
            ' once.
            Dim DestArray0(0, 5) As Object
            ' [id] is in the select list so SqlCommandBuilder can generate the UPDATE that
            ' adp.Update uses; without the key column every later Update would fail. Only lines
            ' with no error code are loaded, and the reload after the 909 pass relies on that.
            Dim adp As New SqlDataAdapter("Select [id],[FK_EDIClaimInputID],[txtBatchNo],[txtClaimNo],[txtErrCode],tTariffCode,tLabCode,tModifierCode,[DTM_ServiceDate],[RFF_DependantNo],[RFF_PatName],[RFF_BirthDate],[dteUpdateDate],[txtUpdateUser],dNoOfUnits, RFF_TreatingDR from  tblEDILineItems Where txtErrCode Is Null and txtBatchNo = @BatchNo", My.Settings.conSTR)
            adp.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
            adp.SelectCommand.CommandTimeout = 240
            adp.Fill(n, "EDIlines")
            ' Created before any Update call; the builder attaches to adp and supplies its update
            ' command when Update runs.
            Dim cmb As New SqlCommandBuilder(adp)
            Form1.Form1_ProbarLbl2.Text = "Check Error 0 - Dataset loaded OK"
            Form1.Form1_ProbarLbl2.Refresh()
            Dim iRows, iCount As Integer

            iRows = n.Tables("EDIlines").Rows.Count

            DestArray0(0, 0) = "RFF_DependantNo"
            DestArray0(0, 2) = "tblMemDependant"
            DestArray0(0, 3) = "tMemNumber"
            DestArray0(0, 4) = "nDepID"
            DestArray0(0, 5) = "RFF_BirthDate"

            Dim xRec As Integer

            xRec = DestArray0.GetUpperBound(0)

            For iCount = 0 To xRec
                For iRow = 0 To iRows - 1
                    ' A line whose birth date is empty gets code 909 and an update stamp.
                    If Len(MNS(n.Tables("EDIlines").Rows(iRow).Item(DestArray0(iCount, 5)))) < 1 Then
                        n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "909"
                        n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                    End If
                Next
            Next
            Try
                ' Saving here and then refilling drops the 909 lines from the working set, because
                ' the select excludes rows that have a code. A failed save is only shown, and the
                ' reload then still contains those lines.
                adp.Update(n, "EDIlines")
                n.AcceptChanges()
                Form1.Form1_ProbarLbl2.Text = "Check Error 1 - Crucial fields with no data marked as errors"
                Form1.Form1_ProbarLbl2.Refresh()
            Catch ex As Exception
                MsgBox("Problem loading Errors" & ex.ToString)
            End Try
            ' Clear then Fill rebuilds the table from the database, so iRows is recounted before
            ' the main loop.
            n.Tables("EDIlines").Clear()
            adp.Fill(n, "EDIlines")
            iRows = n.Tables("EDIlines").Rows.Count
            Form1.Form1_ProbarLbl2.Text = "Check Error 3 - Dataset reloaded for validity check"
            Form1.Form1_ProbarLbl2.Refresh()

            ' MemDep is read by the same position iRow as EDIlines, so row i of lstMemDep for the
            ' batch (ordered by id) is taken to belong to line i of EDIlines. NAD_MemberNo,
            ' RFF_BirthDate, RFF_DependantNo and RFF_PatName are read from it, and an EDIlines
            ' position beyond the MemDep row count raises an exception.
            Dim adp0 As New SqlDataAdapter("Select * FROM lstMemDep Where txtBatchNo = @BatchNo Order by id", My.Settings.conSTR)
            adp0.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
            adp0.SelectCommand.CommandTimeout = 240
            Dim cmb0 As New SqlCommandBuilder(adp0)

            adp0.Fill(n, "MemDep")
            Form1.Form1_ProbarLbl2.Text = "Check Error 4 - Batch and Members load"
            Form1.Form1_ProbarLbl2.Refresh()

            ' Each line finds its header through FK_EDIClaimInputID, which is matched against the
            ' id column here.
            Dim adp21 As New SqlDataAdapter("Select id, NAD_MemberNo FROM EDIClaimInput Where txtBatchNo = @BatchNo Order by id", My.Settings.conSTR)
            adp21.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
            adp21.Fill(n, "EDIHeader")
            Form1.Form1_ProbarLbl2.Text = "Check Error 5 - Claim Headers loaded"
            Form1.Form1_ProbarLbl2.Refresh()

            ' Active dependants, newest MemberDetailsID first. Matches are read by position, so
            ' the column order matters: ItemArray(2) is nDepID and ItemArray(3) is tNames.
            Dim adp22 As New SqlDataAdapter("Select tMemNumber, dDOB, nDepID, tNames, tIDNo from lstMemberDependant Where tschemeStatus = 'Active' order by MemberDetailsID desc ", My.Settings.conClaims)
            adp22.Fill(n, "FindDependants")
            Form1.Form1_ProbarLbl2.Text = "Check Error 6 - Find dependants loaded"
            Form1.Form1_ProbarLbl2.Refresh()


            ' Dependants whose status is anything but Active, used only when no active dependant
            ' matches; same column order as FindDependants.
            Dim adp23 As New SqlDataAdapter("Select tMemNumber, dDOB, nDepID, tNames, tIDNo from lstMemberDependant Where tschemeStatus <> 'Active' order by MemberDetailsID desc ", My.Settings.conClaims)
            adp23.Fill(n, "FindNonCurrentDependants")
            Form1.Form1_ProbarLbl2.Text = "Check Error 7 - Current dependants loaded"
            Form1.Form1_ProbarLbl2.Refresh()

            Form1.Form1_ProbarLbl2.Text = " of " & iRows
            Form1.Form1_ProbarLbl2.Refresh()


            Dim xHeaderNo As Integer
            Dim xMNSTR As String
            Dim xDepFound As Object()
            Dim xMemdependant As Object
            Dim xDependant As Integer
            Dim xDepDetails As String
            Dim xFoundFirst As Boolean

            ' Each iteration changes one EDIlines row in memory; nothing reaches the database
            ' until adp.Update after the loop.
            For iRow = 0 To iRows - 1
                xMNSTR = Nothing
                ' The header row is found by the line's foreign key; if none matches, xDepFound(0)
                ' throws and the outer handler stops the whole run.
                xHeaderNo = n.Tables("EDIlines").Rows(iRow).Item("FK_EDIClaimInputID")
                xDepFound = n.Tables("EDIHeader").Select("id = " & xHeaderNo, "", DataViewRowState.CurrentRows)
                ' Column 1 of the header row is NAD_MemberNo.
                xMNSTR = xDepFound(0).ItemArray(1)
                'Returns member number used To find Dependant data
                If Not IsDBNull(n.Tables("EDILines").Rows(iRow).Item("RFF_DependantNo")) Then

                    ' Lines that carry a dependant number take this branch. Lines without one take
                    ' the Else branch further down, which repeats the matching with its own
                    ' differences.
                    If IsNumeric(n.Tables("EDIlines").Rows(iRow).Item("RFF_DependantNo")) = True Then
                        xDependant = Int(n.Tables("EDIlines").Rows(iRow).Item("RFF_DependantNo"))
                    Else
                        xDependant = 0
                    End If
                    ' Matching needs both a birth date and a member number from the MemDep row at
                    ' the same position; otherwise the line gets 903, unless it already has a
                    ' code.
                    If Not (IsDBNull(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"))) And String.IsNullOrEmpty(MNS(n.Tables("MemDep").Rows(iRow).Item("NAD_MemberNo"))) = False Then
                        Dim xBirthDate As Date
                        ' CDate parses by the current culture. If that fails, the string is
                        ' rearranged by position: for "13/05/1980", Left 5 is "13/05", whose last
                        ' two give "05", then "13" and "1980" follow, producing "05/13/1980". That
                        ' string is parsed again, and if it is still invalid the exception goes to
                        ' the outer handler.
                        Try
                            xBirthDate = CDate(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"))
                        Catch ex As Exception
                            Dim xDate As String = Right(Left(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"), 5), 2) & "/" & Left(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"), 2) & "/" & Right(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"), 4)
                            xBirthDate = CDate(xDate)

                        End Try

                        Dim xMNO As String = n.Tables("MemDep").Rows(iRow).Item("NAD_MemberNo")

                        ' The date is formatted yyyy-MM-dd so the DataTable filter compares dDOB
                        ' against a date text; member number and date are joined into the filter
                        ' as quoted strings.
                        Dim xDOBSTR As String = Format(xBirthDate, "yyyy-MM-dd")
                        Dim aryDependant As Object() = n.Tables("FindDependants").Select("tMemNumber = " & "'" & xMNO & "'" & " And dDOB = " & "'" & xDOBSTR & "'", "", DataViewRowState.CurrentRows)
                        ' One active match gives its nDepID directly. With several, three passes
                        ' run over the candidates: dependant number plus patient name within
                        ' tNames, then name alone, then number alone. Each later pass runs only if
                        ' the earlier ones found nothing, and within a pass the last matching
                        ' candidate wins.
                        If aryDependant.Length > 0 Then
                            If aryDependant.Length = 1 Then
                                xMemdependant = aryDependant(0).ItemArray(2)
                            Else
                                ' Val gives 0 for text that does not start with a digit, so such a
                                ' line can match only through the name pass.
                                Dim xPROVIDED_DEP_NO As Integer = Val(MNS(n.Tables("MemDep").Rows(iRow).Item("RFF_DependantNo")))
                                Dim xPATNAME As String = n.Tables("MemDep").Rows(iRow).Item("RFF_PatName").ToString.ToUpper
                                xMemdependant = String.Empty
                                For jRow = 0 To aryDependant.Length - 1
                                    xDepDetails = aryDependant(jRow).ItemArray(3).ToString.ToUpper
                                    If xPROVIDED_DEP_NO = aryDependant(jRow).ItemArray(2) And xDepDetails.Contains(xPATNAME) = True Then
                                        xMemdependant = aryDependant(jRow).ItemArray(2)
                                    End If
                                Next
                                If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                    For jRow = 0 To aryDependant.Length - 1
                                        xDepDetails = aryDependant(jRow).ItemArray(3).ToString.ToUpper
                                        If xDepDetails.Contains(xPATNAME) Then
                                            xMemdependant = aryDependant(jRow).ItemArray(2)
                                        End If
                                    Next
                                End If
                                'if dependent number has not been found
                                'find by date of birth AND dependant no only
                                If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                    For jRow = 0 To aryDependant.Length - 1
                                        xDepDetails = aryDependant(jRow).ItemArray(3).ToString.ToUpper
                                        If xPROVIDED_DEP_NO = aryDependant(jRow).ItemArray(2) Then
                                            xMemdependant = aryDependant(jRow).ItemArray(2)
                                        End If
                                    Next
                                End If

                                ' None of the three passes matched, so code 904 is set. This also
                                ' blocks the 903 below, because 903 only fills an empty code.
                                If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                    n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "904"
                                    n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                End If

                            End If
                        Else
                            ' No active match: the first non-active dependant with the same member
                            ' number and birth date is taken, which is the one with the highest
                            ' MemberDetailsID given the query order.
                            Dim aryDependant0 As Object() = n.Tables("FindNonCurrentDependants").Select("tMemNumber = " & "'" & xMNO & "'" & " And dDOB = " & "'" & xDOBSTR & "'", "", DataViewRowState.CurrentRows)
                            If aryDependant0.Length > 0 Then
                                xMemdependant = aryDependant0(0).ItemArray(2)
                            Else
                                xMemdependant = String.Empty
                            End If

                        End If

                        ' A found nDepID replaces the line's RFF_DependantNo, so the saved line
                        ' carries the number from the member list rather than the one received.
                        If String.IsNullOrEmpty(CStr(xMemdependant)) = False Then
                            n.Tables("EDIlines").Rows(iRow).Item("RFF_DependantNo") = xMemdependant
                            n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                        Else

                            ' 903 is written only when the line has no code yet, so an earlier 904
                            ' stands.
                            If String.IsNullOrEmpty(MNS(n.Tables("EDIlines").Rows(iRow).Item("txtErrCode"))) = True Then
                                n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "903"
                                n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                            End If
                        End If

                    Else
                        If String.IsNullOrEmpty(MNS(n.Tables("EDIlines").Rows(iRow).Item("txtErrCode"))) = True Then
                            n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "903"
                            n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                        End If
                    End If

                    'No Tariff or Lab code Or No modifier code - Report error
                    '"905" - no Tariff, Lab or modifier code
                    '"906" - Tariff code not found

                    xFoundFirst = False

                    ' With a tariff code, the code is looked up in tblTariff and gets 906 if
                    ' absent. With no tariff, a lab code or a known modifier passes; an unknown
                    ' modifier gives 911 even when a lab code is present; no tariff, lab or
                    ' modifier gives 905. Unlike 903 and 902, these codes overwrite any code
                    ' already on the line.
                    Try
                        Dim xServCodeRow As Object = MNS(n.Tables("EDIlines").Rows(iRow).Item("tTariffCode"))
                        If String.IsNullOrEmpty(xServCodeRow) = True Then
                            Dim xLabCodeRow = MNS(n.Tables("EDIlines").Rows(iRow).Item("tLabCode"))

                            If String.IsNullOrEmpty(xLabCodeRow) = False Then
                                xFoundFirst = True
                            End If
                        End If

                        If String.IsNullOrEmpty(xServCodeRow) = True Then
                            Dim xModifierCodeRow = MNS(n.Tables("EDIlines").Rows(iRow).Item("tModifierCode"))
                            If String.IsNullOrEmpty(xModifierCodeRow) = False Then
                                Dim xModFind As String = bdQuickFind(My.Settings.conClaims, "tModifierCode", xModifierCodeRow, "tblModifier", "", "", Nothing, Nothing)

                                If String.IsNullOrEmpty(xModFind) = False Then
                                    xFoundFirst = True
                                Else
                                    n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "911"
                                    n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                    ' Setting xFoundFirst after writing 911 keeps the 905 check
                                    ' below from replacing it.
                                    xFoundFirst = True
                                End If
                            End If

                        End If

                        If xFoundFirst = False Then
                            If String.IsNullOrEmpty(xServCodeRow) = True Then
                                n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "905"
                                n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now

                            Else
                                Dim xTariffNo As String = xServCodeRow
                                ' An empty lookup result means the tariff code is not in
                                ' tblTariff.
                                Dim xValidTariff As Object = bdQuickFind(My.Settings.conClaims, "tTariffCode", xTariffNo, "tblTariff", "", "", Nothing, Nothing)
                                If String.IsNullOrEmpty(CStr(xValidTariff)) = True Then
                                    n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "906"
                                    n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                End If
                            End If
                        End If
                    Catch ex As Exception

                        ' Failures are reported per line, and the loop goes on to the next line.
                        MsgBox("Tariff check failed on record " & CStr(iRow) & "(Member / Dependant valid See Message" & ex.Message)
                    End Try

                Else

                    ' For lines without a dependant number, the same birth-date and member
                    ' matching runs inside its own Try. A failure here is shown, and the line
                    ' keeps whatever code it had.
                    Try

                        If Not (IsDBNull(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"))) And String.IsNullOrEmpty(MNS(n.Tables("MemDep").Rows(iRow).Item("NAD_MemberNo"))) = False Then
                            Dim xBirthDate As Date
                            Try
                                xBirthDate = CDate(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"))
                            Catch ex As Exception
                                Dim xDate As String = Right(Left(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"), 5), 2) & "/" & Left(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"), 2) & "/" & Right(n.Tables("MemDep").Rows(iRow).Item("RFF_BirthDate"), 4)
                                xBirthDate = CDate(xDate)

                            End Try

                            Dim xMNO As String = n.Tables("MemDep").Rows(iRow).Item("NAD_MemberNo")

                            Dim xDOBSTR As String = Format(xBirthDate, "yyyy-MM-dd")
                            Dim aryDependant As Object() = n.Tables("FindDependants").Select("tMemNumber = " & "'" & xMNO & "'" & " And dDOB = " & "'" & xDOBSTR & "'", "", DataViewRowState.CurrentRows)
                            If aryDependant.Length > 0 Then
                                If aryDependant.Length = 1 Then
                                    xMemdependant = aryDependant(0).ItemArray(2)
                                Else

                                    ' CInt is used here instead of Val, so a missing or
                                    ' non-numeric MemDep dependant number throws when more than
                                    ' one active dependant matches, and the handler of this block
                                    ' reports it.
                                    Dim xPROVIDED_DEP_NO As Integer = CInt(n.Tables("MemDep").Rows(iRow).Item("RFF_DependantNo"))
                                    Dim xPATNAME As String = n.Tables("MemDep").Rows(iRow).Item("RFF_PatName").ToString.ToUpper
                                    xMemdependant = String.Empty
                                    For jRow = 0 To aryDependant.Length - 1
                                        xDepDetails = aryDependant(jRow).ItemArray(3).ToString.ToUpper
                                        If xPROVIDED_DEP_NO = aryDependant(jRow).ItemArray(2) And xDepDetails.Contains(xPATNAME) = True Then
                                            xMemdependant = aryDependant(jRow).ItemArray(2)
                                        End If
                                    Next
                                    If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                        For jRow = 0 To aryDependant.Length - 1
                                            xDepDetails = aryDependant(jRow).ItemArray(3).ToString.ToUpper
                                            If xDepDetails.Contains(xPATNAME) Then
                                                xMemdependant = aryDependant(jRow).ItemArray(2)
                                            End If
                                        Next
                                    End If
                                    'if dependent number has not been found
                                    'find by date of birth AND dependant no only
                                    If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                        For jRow = 0 To aryDependant.Length - 1
                                            xDepDetails = aryDependant(jRow).ItemArray(3).ToString.ToUpper
                                            If xPROVIDED_DEP_NO = aryDependant(jRow).ItemArray(2) Then
                                                xMemdependant = aryDependant(jRow).ItemArray(2)
                                            End If
                                        Next
                                    End If

                                    If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                        n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "904"
                                        n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now

                                    End If

                                End If
                            Else
                                Dim aryDependant0 As Object() = n.Tables("FindNonCurrentDependants").Select("tMemNumber = " & "'" & xMNO & "'" & " And dDOB = " & "'" & xDOBSTR & "'", "", DataViewRowState.CurrentRows)
                                ' Unlike the first branch, a non-active dependant is taken
                                ' directly only when there is exactly one match. For none or
                                ' several, the same three passes run; with no candidates they find
                                ' nothing, which gives 904.
                                If aryDependant0.Length = 1 Then
                                    xMemdependant = aryDependant0(0).ItemArray(2)
                                Else
                                    Dim xPROVIDED_DEP_NO As Integer = Val(MNS(n.Tables("MemDep").Rows(iRow).Item("RFF_DependantNo")))
                                    Dim xPATNAME As String = n.Tables("MemDep").Rows(iRow).Item("RFF_PatName").ToString.ToUpper
                                    xMemdependant = String.Empty
                                    For jRow = 0 To aryDependant0.Length - 1
                                        xDepDetails = aryDependant0(jRow).ItemArray(3).ToString.ToUpper
                                        If xPROVIDED_DEP_NO = aryDependant0(jRow).ItemArray(2) And xDepDetails.Contains(xPATNAME) = True Then
                                            xMemdependant = aryDependant0(jRow).ItemArray(2)
                                        End If
                                    Next
                                    If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                        For jRow = 0 To aryDependant0.Length - 1
                                            xDepDetails = aryDependant0(jRow).ItemArray(3).ToString.ToUpper
                                            If xDepDetails.Contains(xPATNAME) Then
                                                xMemdependant = aryDependant0(jRow).ItemArray(2)
                                            End If
                                        Next
                                    End If
                                    'if dependent number has not been found
                                    'find by date of birth AND dependant no only
                                    If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                        For jRow = 0 To aryDependant0.Length - 1
                                            xDepDetails = aryDependant0(jRow).ItemArray(3).ToString.ToUpper
                                            If xPROVIDED_DEP_NO = aryDependant0(jRow).ItemArray(2) Then
                                                xMemdependant = aryDependant0(jRow).ItemArray(2)
                                            End If
                                        Next
                                    End If
                                    If String.IsNullOrEmpty(xMemdependant.ToString) = True Then
                                        n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "904"
                                        n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                    End If
                                End If
                            End If

                            If String.IsNullOrEmpty(CStr(xMemdependant)) = False Then
                                n.Tables("EDIlines").Rows(iRow).Item("RFF_DependantNo") = xMemdependant
                                n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                            Else

                                ' 902 is written only when no code is present, so a 904 set above
                                ' takes precedence.
                                If String.IsNullOrEmpty(MNS(n.Tables("EDIlines").Rows(iRow).Item("txtErrCode"))) = True Then
                                    n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "902"
                                    n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                End If
                            End If

                        Else
                            If String.IsNullOrEmpty(MNS(n.Tables("EDIlines").Rows(iRow).Item("txtErrCode"))) = True Then
                                n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "903"
                                n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox("Dependant check failed on record " & CStr(iRow) & " See Message" & ex.Message)
                    End Try
                    ' The tariff, lab and modifier checks repeat the rules of the first branch,
                    ' with failures reported per line.
                    xFoundFirst = False
                    Try
                        Dim xServCode As String = EDIFunctions.bdQuickFind(My.Settings.conSTR, "id", n.Tables("EDIlines").Rows(iRow).Item("id"), "tblEDILineItems", "", "", "tTariffCode", Nothing)
                        Dim xServCodeRow As Object = MNS(n.Tables("EDIlines").Rows(iRow).Item("tTariffCode"))
                        If String.IsNullOrEmpty(xServCodeRow) = True Then
                            Dim xLabCodeRow = MNS(n.Tables("EDIlines").Rows(iRow).Item("tLabCode"))

                            If String.IsNullOrEmpty(xLabCodeRow) = False Then
                                xFoundFirst = True
                            End If
                        End If

                        If String.IsNullOrEmpty(xServCodeRow) = True Then
                            Dim xModifierCodeRow = MNS(n.Tables("EDIlines").Rows(iRow).Item("tModifierCode"))
                            If String.IsNullOrEmpty(xModifierCodeRow) = False Then
                                Dim xModFind As String = bdQuickFind(My.Settings.conClaims, "tModifierCode", xModifierCodeRow, "tblModifier", "", "", Nothing, Nothing)
                                If String.IsNullOrEmpty(xModFind) = False Then
                                    xFoundFirst = True
                                Else
                                    n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "911"
                                    n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                    xFoundFirst = True
                                End If
                            End If
                        End If

                        If xFoundFirst = False Then
                            If String.IsNullOrEmpty(xServCodeRow) = True Then

                                n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "905"
                                n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now

                            Else

                                Dim xTariffNo As String = xServCodeRow
                                Dim xValidTariff As Object = bdQuickFind(My.Settings.conClaims, "tTariffCode", xTariffNo, "tblTariff", "", "", Nothing, Nothing)
                                If String.IsNullOrEmpty(CStr(xValidTariff)) = True Then
                                    n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "906"
                                    n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        MsgBox("Tariff check failed on record " & CStr(iRow) & " See Message" & ex.Message)
                    End Try

                End If


                ' The unit count is checked for every line, whichever branch it took. CInt on a
                ' non-numeric value throws to the outer handler and stops the run, and 916
                ' overwrites any earlier code.
                If String.IsNullOrEmpty(MNS(n.Tables("EDIlines").Rows(iRow).Item("dNoofUnits"))) = False Then
                    Dim xNoOfUnits As Integer = CInt(MNS(n.Tables("EDIlines").Rows(iRow).Item("dNoofUnits")))
                    If xNoOfUnits > 10000 Then
                        n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "916"
                        n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                    End If
                End If
                ' Shown as a 1-based count, so after the third of 40 lines the label reads "3 of
                ' 40".
                Form1.Form1_ProbarLbl2.Text = CStr(iRow + 1) & " of " & iRows
                Form1.Form1_ProbarLbl2.Refresh()
            Next
            ' Saves the codes and dependant numbers from the main loop. A failure is shown with
            ' the file and batch, and the run goes on to the practitioner pass.
            Try
                adp.Update(n, "EDIlines")
            Catch ex As Exception
                MsgBox("Edifact Reader Msg No 3 - Problem loading Errors " & xFileName & ", " & xBatchNo & " " & ex.ToString)
            End Try

            Dim sFrompros As String = ""
            Dim xFromProsNo As Int64
            ' Practitioner pass over the same rows. After a successful Update the earlier changes
            ' are accepted, so the final Update writes only the 953 codes set here.
            For iRow = 0 To iRows - 1
                sFrompros = n.Tables("EDIlines").Rows(iRow).Item("RFF_TreatingDR").ToString
                If String.IsNullOrEmpty(sFrompros) = False Then
                    ' The number goes through Int64 to drop leading zeros, and it is cut to its
                    ' last seven digits when longer. For example, "0012345678" becomes 12345678,
                    ' which has eight digits, so its last seven, "2345678", are looked up in
                    ' tblMHCP. A non-numeric value throws to the outer handler.
                    xFromProsNo = CType(sFrompros, Int64)
                    sFrompros = xFromProsNo.ToString
                    sFrompros = Trim(sFrompros)
                    If Len(sFrompros) > 7 Then
                        sFrompros = sFrompros.Substring(Len(sFrompros) - 7, 7)
                        xFromProsNo = Convert.ToInt64(sFrompros)
                        sFrompros = xFromProsNo
                    End If
                    Dim xFoundPros As String = bdQuickFind(My.Settings.conClaims, "nPracNo", sFrompros, "tblMHCP", "", "", Nothing, Nothing)
                    ' No matching practice number gives 953, overwriting any code already on the
                    ' line.
                    If xFoundPros = "" Then
                        n.Tables("EDIlines").Rows(iRow).Item("txtErrCode") = "953"
                        n.Tables("EDIlines").Rows(iRow).Item("dteUpdateDate") = DateTime.Now
                    End If
                End If
            Next
            ' This Update has no handler of its own, so a failure here goes to the outer handler.
            adp.Update(n, "EDIlines")
            n.Dispose()


        Catch ex As Exception
            MessageBox.Show("Time Taken is - StartTime " & CStr(xStartprocess) & " End Time = " & CStr(Now()))
            MessageBox.Show("Error in processing claim lines - " & ex.Message)
        End Try
    End Sub
End Class
