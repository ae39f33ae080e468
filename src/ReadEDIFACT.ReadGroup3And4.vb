' Reads the claim-line and trailer segments of an EDIFACT message, held as an array of segment
' strings, and writes the results to SQL Server. ReadGroup3 walks forward from a given index,
' fills one DataRow and inserts it when it reaches a UNS segment, then leaves that index in
' xPlaceHolder. ReadGroup4 resumes scanning from there, totals CNT amounts and stops at UNT,
' storing its position back in xPlaceHolder. Saved lines carry -1 as their claim key until
' UpdateLineRecs replaces it with a real id, so that call must come before the next claim's lines
' are saved. UpdateBatch then creates batch entries per distinct plan number, split around
' SplitDate when SplitClaims is set.
Imports System.Data.SqlClient

Partial Public Class ReadEDIFACT

    ''' <summary>
    ''' Element 4 of the current segment is split as qualifier:value, and GetQuailifiedField maps
    ''' the qualifier to a column. i is passed by value, so the caller learns where scanning stopped
    ''' only through xPlaceHolder.
    ''' </summary>
    Public Shared Sub ReadGroup3(ByVal dicNames As Dictionary(Of String, String), ByVal DirList As Array, ByVal LineList As Array, ByVal strSegment As String, ByRef dsNewLine As System.Data.DataRow, ByRef dsLines As DataSet, _
                          ByRef da As SqlClient.SqlDataAdapter, ByVal strPrevSegment As String, ByVal i As Integer)

        Dim xSplit As Object
        Dim xFieldName As String
        Dim strLen As Integer
        Dim strSubSegment As String
        Dim strQualifier As String
        Dim strComponent As String
        Dim strFieldName As String

        Dim strSubSegment4 As String

        xSplit = LineList(4).split(":")
        strQualifier = xSplit(0)
        xFieldName = GetQuailifiedField(strQualifier, strSegment)
        strComponent = xSplit(1)

        'FIX FOR DIRECTORY LISTING WITH SOME MISSING LINE NUMBERS ----------------------- 2011/01/21
        If String.IsNullOrEmpty(LineList(2)) Then
            ' An empty line number becomes "0", so the increment branch below is taken whenever
            ' xLineNo is zero or more.
            LineList(2) = "0"
        End If

        ' Line numbers never go backwards: a number at or below the running xLineNo becomes
        ' xLineNo + 1. Example: with xLineNo = 3, "0" or "2" gives 4, while "7" gives 7.
        If String.IsNullOrEmpty(LineList(2)) Or LineList(2) <= xLineNo Then
            xLineNo = xLineNo + 1
        Else
            xLineNo = LineList(2)
        End If
        dsNewLine("nLineNo") = xLineNo
        dsNewLine(xFieldName) = xSplit(1)

        'THESE ARE LEFT OVERS FROM LINE TYPE "6" WHERE A PREVIOUS SEGMENT COULD BE A "DTM*472:20120801:102, DTM*329:20120801:102, REF*HPC:ABJC, REF*EA:7740AA, "and "REF*AAJ:2671692-0002" 
        If strPrevSegment <> LineList(0) Then
            ' Element 7 is read as qualifier:value, but element 8 below is read as
            ' value:qualifier, the reverse order.
            xSplit = LineList(7).split(":")
            strQualifier = xSplit(0)
            xFieldName = GetQuailifiedField(strQualifier, strSegment)
            dsNewLine(xFieldName) = xSplit(1)    'ServiceDate
            xValueCtr += xSplit(1)    'Only used to check if there were any details in the file - 2014/11/03
            ' With component 8099 the amount is added to both lab accumulators and the row's field
            ' is set to 0.
            If strComponent = "8099" Then
                xClaimLabValue += dsNewLine(xFieldName)
                xLabValue += dsNewLine(xFieldName)
                dsNewLine(xFieldName) = 0
            End If
            xSplit = LineList(8).split(":")
            strQualifier = xSplit(1)
            xFieldName = GetQuailifiedField(strQualifier, strSegment)
            dsNewLine(xFieldName) = xSplit(0)    'FeeCode

        Else
            ' When the tag repeats and element 1 is "6", only the component of element 4 is kept,
            ' as the modifier code.
            If LineList(1) = "6" Then
                xSplit = LineList(4).split(":")
                dsNewLine("tModifierCode") = xSplit(1)
            End If
        End If
        strSubSegment = Nothing
        ' Each pass advances i and re-splits the next segment. The loop ends only after a UNS
        ' segment has been handled, so one call saves one line row. DirList must hold a UNS after
        ' i, or indexing runs past its end.
        Do Until strSegment = "UNS"
            i += 1
            LineList = DirList(i).Split("+")
            strSegment = Trim(LineList(0).ToString)  '1
            strSegment = strSegment.TrimStart(Chr(10))  '2
            strLen = Len(strSegment)  '3
            ' The tag is trimmed, stripped of leading line feeds and cut to its last three
            ' characters. For example, "XXRFF" (length 5) loses two characters and becomes "RFF".
            If strLen > 3 Then strSegment = strSegment.Remove(0, strLen - 3)  '4

            ' strSubSegment4 is cleared on each pass, so any segment not handled below breaks the
            ' run used for comma-joining.
            strSubSegment4 = Nothing
            Select Case strSegment
                Case "RFF"
                    xSplit = LineList(1).split(":")
                    strSubSegment4 = xSplit(0)

                    strFieldName = GetQuailifiedField(strSubSegment4, strSegment)
                    ' An AE reference with no value is padded to "0000000" so that xSplit(1)
                    ' exists for the assignment below.
                    If xSplit(0) = "AE" And xSplit.length = 1 Then
                        ReDim Preserve xSplit(1)
                        xSplit(1) = "0000000"
                    End If
                    ' Consecutive RFF segments with the same qualifier are joined with commas:
                    ' "AE:12" followed by "AE:34" stores "12,34".
                    If strSubSegment <> strSubSegment4 Then
                        dsNewLine(strFieldName) = xSplit(1)
                    Else
                        dsNewLine(strFieldName) = dsNewLine(strFieldName) & "," & xSplit(1)
                    End If
                Case "FTX"
                    strSubSegment4 = LineList(1)
                    strFieldName = GetQuailifiedField(strSubSegment4, strSegment)
                    dsNewLine(strFieldName) = LineList(4)

                Case "PAT"
                    xSplit = LineList(6).split(":")
                    strSubSegment4 = LineList(1)
                    strFieldName = GetQuailifiedField(strSubSegment4, strSegment)
                    dsNewLine(strFieldName) = xSplit(1)


                Case "TAX"
                    strSubSegment4 = LineList(1)
                    strFieldName = GetQuailifiedField(strSubSegment4, strSegment)
                    ' The fifth colon-separated component of element 7 is stored.
                    xSplit = LineList(7).split(":")
                    dsNewLine(strFieldName) = xSplit(4)

                Case "UNS"
                    ' -1 marks the row as not yet linked to a claim; UpdateLineRecs later replaces
                    ' it.
                    dsNewLine("FK_EDIClaimInputID") = -1
                    dsNewLine("txtBatchNo") = "New"
                    dsNewLine("txtClaimNo") = "New"
                    dsNewLine("dteUpdateDate") = Now
                    dsNewLine("txtUpdateUser") = My.User.Name

                    ' Entries from dicNames are written last, so they overwrite any column already
                    ' set above.
                    For Each dicEntry As KeyValuePair(Of String, String) In dicNames
                        dsNewLine(dicEntry.Key) = dicEntry.Value
                    Next
                    ValidateFieldLength(dsLines.Tables("ClaimLines"), dsNewLine)
                    ' LoadDataRow with True leaves the row Unchanged, and SetAdded on row 0 then
                    ' marks it for insert. This relies on the table being cleared after each save,
                    ' so the new row is the only one.
                    dsLines.Tables("ClaimLines").LoadDataRow(dsNewLine.ItemArray, True)
                    dsLines.Tables("ClaimLines").AcceptChanges()
                    dsLines.Tables("ClaimLines").Rows(0).SetAdded()

                    Try
                        ' A failed insert is only reported in a message box; parsing carries on
                        ' and the table is still cleared.
                        da.Update(dsLines.Tables("ClaimLines"))
                    Catch ex As System.Exception
                        MsgBox("Claim Lines ---- " & ex.Message)
                    End Try
                    dsLines.Tables("ClaimLines").Clear()
                    ' A fresh row replaces the caller's reference through ByRef, ready for the
                    ' next line.
                    dsNewLine = dsLines.Tables("ClaimLines").NewRow

            End Select

            strSubSegment = strSubSegment4

        Loop
        ' xPlaceHolder ends at the index of the UNS segment, which is where ReadGroup4 starts.
        xPlaceHolder = i

    End Sub
    Public Shared Sub ReadGroup4(ByVal DirList As Array)
        Dim dicNames As New Dictionary(Of String, String)
        Dim i As Integer
        Dim xList() As Object
        Dim strSegment As String = Nothing
        Dim strPrevSegment As String = Nothing
        Dim strLen As Integer
        Dim xSplit As Object

        ' Scanning starts at xPlaceHolder, so ReadGroup3 must have run first. Most tags are
        ' matched here only to be ignored.
        For i = xPlaceHolder To DirList.Length - 1
            xList = DirList(i).split("+")
            strSegment = Trim(xList(0).ToString)  '1
            strSegment = strSegment.TrimStart(Chr(10))  '2
            strLen = Len(strSegment)  '3
            If strLen > 3 Then strSegment = strSegment.Remove(0, strLen - 3)  '4

            Select Case strSegment
                Case "RFF"

                Case "FTX"

                Case "QTY"

                Case "MOA"

                Case "PAT"

                Case "TAX"

                Case "CNT"
                    xSplit = xList(1).split(":")
                    ' CNT totals with qualifier 25, 26 or 27 add element 2 to xTotClaimValue;
                    ' other qualifiers are skipped.
                    If xSplit(0) = 25 Or xSplit(0) = 26 Or xSplit(0) = 27 Then
                        xTotClaimValue += xList(2)
                    End If


                Case "UNT"
                    ' Storing i - 1 positions the next scan one segment before the UNT.
                    xPlaceHolder = i - 1
                    Exit Sub

                Case "UNZ"
                    MsgBox("UNZ hit")
            End Select
        Next

    End Sub


    ''' <summary>
    ''' Fill is used only to execute the UPDATE: it opens the connection, runs the statement and
    ''' closes it again, and no table comes back. Every line row still holding -1 takes xID, so
    ''' lines of several claims saved between calls would all share it.
    ''' </summary>
    Public Shared Sub UpdateLineRecs(ByVal xID As Long)
        Dim conString As New SqlConnection(My.Settings.conSTR)
        Dim xDataSet As New DataSet
        Dim xSQL As String
        Dim da As SqlDataAdapter

        xSQL = "Update tblEDILineItems Set FK_EDIClaimInputID = " & xID & " where FK_EDIClaimInputID = -1"
        da = New SqlDataAdapter(xSQL, conString)
        Dim cbupdate As New SqlCommandBuilder(da)
        da.Fill(xDataSet, "Update")

        xDataSet.Dispose()
        conString.Close()

    End Sub

    ''' <summary>
    ''' Each distinct plan number found for the batch leads to one or more CreateNewBatchEntry
    ''' calls.
    ''' </summary>
    Public Shared Sub UpdateBatch(ByVal xFile As String, ByVal xNo As Integer, ByVal xBatchNo As String)
        Dim xData As New DataSet
        Dim xInsert As SqlDataAdapter
        Dim da2 As New SqlDataAdapter
        Dim i As Integer
        Dim xCount As Integer
        Dim xMNS As String
        Dim j As Integer
        Dim xPreSept As Boolean
        Dim xPostSept As Boolean

        ' For batch "Sub" the file name is not part of the filter.
        If xBatchNo = "Sub" Then
            xInsert = New SqlDataAdapter("Select Distinct Nad_MedPlanNo From EDIClaimInput where txtBatchNo = @BatchNo Order by  Nad_MedPlanNo Desc", My.Settings.conSTR)
            xInsert.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, ""))
        Else
            xInsert = New SqlDataAdapter("Select Distinct Nad_MedPlanNo From EDIClaimInput where txtBatchNo = @BatchNo And txtFileName = @FileName Order by  Nad_MedPlanNo Desc", My.Settings.conSTR)
            xInsert.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, ""))
            xInsert.SelectCommand.Parameters.AddWithValue("@FileName", If(xFile, ""))
        End If

        xInsert.Fill(xData, "ClaimInput")

        ' Tables(0) stays the ClaimInput result, because it is filled before the split queries add
        ' their tables.
        xCount = xData.Tables(0).Rows.Count


        If SplitClaims = False Then

            For i = 0 To xCount - 1
                xMNS = MNS(xData.Tables(0).Rows(i).Item("NAD_MedPlanNo"))
                CreateNewBatchEntry(xFile, xMNS, xNo, xBatchNo, "Yes")
            Next

        Else
            xPreSept = False
            xPostSept = False

            ' Line items are counted on or after SplitDate and, in the next query, before it, each
            ' grouped by plan number. Any row in a result sets its flag.
            da2 = New SqlDataAdapter("Select Distinct Nad_MedPlanNo, Count(dbo.EDIClaimInput.id) as TheCount FROM dbo.EDIClaimInput INNER JOIN dbo.tblEDILineItems ON dbo.EDIClaimInput.id = dbo.tblEDILineItems.FK_EDIClaimInputID where(dbo.tblEDILineItems.txtBatchNo = @BatchNo And dbo.EDIClaimInput.txtFileName = @FileName And dbo.tblEDILineItems.DTM_ServiceDate >= @SplitDate) Group by Nad_MedPlanNo", My.Settings.conSTR)
            da2.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, ""))
            da2.SelectCommand.Parameters.AddWithValue("@FileName", If(xFile, ""))
            da2.SelectCommand.Parameters.AddWithValue("@SplitDate", CStr(SplitDate))
            da2.Fill(xData, "PostSeptember")
            If xData.Tables("PostSeptember").Rows.Count > 0 Then
                xPostSept = True
            End If

            da2 = New SqlDataAdapter("Select Distinct Nad_MedPlanNo, Count(dbo.EDIClaimInput.id) as TheCount FROM dbo.EDIClaimInput INNER JOIN dbo.tblEDILineItems ON dbo.EDIClaimInput.id = dbo.tblEDILineItems.FK_EDIClaimInputID where(tblEDILineItems.txtBatchNo = @BatchNo And EDIClaimInput.txtFileName = @FileName And tblEDILineItems.DTM_ServiceDate < @SplitDate) Group by  Nad_MedPlanNo", My.Settings.conSTR)
            da2.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, ""))
            da2.SelectCommand.Parameters.AddWithValue("@FileName", If(xFile, ""))
            da2.SelectCommand.Parameters.AddWithValue("@SplitDate", CStr(SplitDate))
            da2.Fill(xData, "PreSeptember")
            If xData.Tables("PreSeptember").Rows.Count > 0 Then
                xPreSept = True
            End If

            ' The flags cover the whole file, not each plan. Pre-only passes "", and post-only
            ' passes "No". When both are set, each plan gets two entries whose counts come from
            ' the first row of each split result. With neither set, no entry is made.
            For j = 0 To xCount - 1
                xMNS = MNS(xData.Tables(0).Rows(j).Item("NAD_MedPlanNo"))
                If xPreSept = True And xPostSept = False Then
                    CreateNewBatchEntry(xFile, xMNS, xNo, xBatchNo, "")
                ElseIf xPreSept = False And xPostSept = True Then
                    CreateNewBatchEntry(xFile, xMNS, xNo, xBatchNo, "No")
                ElseIf xPreSept = True And xPostSept = True Then
                    CreateNewBatchEntry(xFile, xMNS, xData.Tables("PostSeptember").Rows(0).Item("TheCount"), xBatchNo, "No")
                    CreateNewBatchEntry(xFile, xMNS, xData.Tables("PreSeptember").Rows(0).Item("TheCount"), xBatchNo, "Yes")
                End If
            Next

        End If

        xData.Dispose()

    End Sub

End Class
