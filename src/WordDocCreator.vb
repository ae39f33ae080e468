' Produces provider letters for one batch in two variants: ProvLetterDriver works per claim header
' listed in lstClinErrors, and ProvPALetterDriver works per PA number in lstPADetails. Each driver
' reads the distinct keys for the batch. For each key it fills one shared DataSet with the claim
' row, the provider address and the detail lines joined to their errors, then flattens these into
' ArrayLists. It turns error codes into descriptions, removes repeated descriptions with
' MakeArUnique and hands everything to the letter builder under a generated file name.
' GetBatchDateReceive supplies the batch receive date placed first in the claim list.
Partial Public Class WordDocCreator

    ''' <summary>
    ''' Makes one letter per distinct FK_HeaderID in the batch, or shows a message and stops when
    ''' there is none. Each Rows(0) access assumes that a lstClinErrors row and a lstHCPAddress row
    ''' exist for the current key; a practice with no address row makes Rows(0) throw and ends the
    ''' whole run.
    ''' </summary>
    Public Shared Sub ProvLetterDriver(ByVal xBatchNo As String)
        Dim xDs As DataSet
        Dim xParentDS As DataSet
        Dim xCmd As Object
        Dim xCon As Object
        Dim xSelectStr As String = "Select Distinct FK_HeaderID from lstClinErrors where tBatchNo = @BatchNo"
        xCon = New SqlClient.SqlConnection(My.Settings.conClaims)
        xCmd = New SqlClient.SqlCommand(xSelectStr, xCon)
        xCmd.Parameters.AddWithValue("@BatchNo", xBatchNo)
        Dim xDa As New SqlClient.SqlDataAdapter(xCmd)
        xParentDS = New DataSet
        xDs = New DataSet
        xDa.Fill(xParentDS, "HeaderInfo")
        Dim xRowCount As Integer = xParentDS.Tables("HeaderInfo").Rows.Count
        If xRowCount = 0 Then
            MsgBox("This batch was either not found or did not have any claims with rejections - No letters were created")
            Exit Sub
        End If
        Dim xCreatedLetters As New ArrayList
        Dim xLoop As Integer
        For xLoop = 0 To xRowCount - 1
            ' The key must convert to Integer here, and it is then concatenated into the next
            ' query as plain digits.
            Dim xHeaderID As Integer = xParentDS.Tables("HeaderInfo").Rows(xLoop).Item("FK_HeaderID")
            xSelectStr = "Select * from lstClinErrors where FK_HeaderID = " & xHeaderID
            Dim xCon2 As Object = New SqlClient.SqlConnection(My.Settings.conClaims)
            Dim xCmd2 As Object = New SqlClient.SqlCommand(xSelectStr, xCon2)
            Dim xDa2 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(xCmd2)
            ' xDs is reused across keys: its tables keep their columns, and xDs.Clear() at the end
            ' of each pass empties their rows, so Rows(0) here and below refers to the current
            ' key.
            xDa2.Fill(xDs, "ClaimInfo")
            ' A header may have several lstClinErrors rows; claim-level fields such as the
            ' practice number are taken from the first one.
            Dim xPractNo As String = xDs.Tables("ClaimInfo").Rows(0).Item("tPracticeNo")
            xSelectStr = "Select tTitle, NameofPractice, nPracNo, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode FROM lstHCPAddress where npracno = @PracNo"
            Dim xProvCmd As SqlClient.SqlCommand
            ' Both later adapters reuse xCon2; Fill opens the closed connection itself and closes
            ' it again afterwards.
            xProvCmd = New SqlClient.SqlCommand(xSelectStr, xCon2)
            xProvCmd.Parameters.AddWithValue("@PracNo", xPractNo)
            Dim xDa1 As SqlClient.SqlDataAdapter
            xDa1 = New SqlClient.SqlDataAdapter(xProvCmd)
            xDa1.Fill(xDs, "ProvInfo")

            Dim xFK_HeaderID As String = xDs.Tables("ClaimInfo").Rows(0).Item("FK_HeaderID")
            ' The LEFT OUTER JOIN keeps detail lines that have no errors, with DBNull error
            ' columns, and repeats a line once for each error it has.
            xSelectStr = "SELECT dServIn, tblClaimDetail.tDepNo, tDepname, dbo.tblClaimDetail.tTariffCode, dbo.tblClaimDetail.tICD, dbo.tblClaimDetail.tLineAmt, dbo.tblClaimErr.tErrCode, dbo.tblClaimErr.tErrReason, dbo.tblClaimErr.tErrMsg FROM dbo.tblClaimDetail LEFT OUTER JOIN dbo.tblClaimErr ON dbo.tblClaimDetail.id = dbo.tblClaimErr.FK_CLaimDetailID WHERE(dbo.tblClaimDetail.FK_HeaderID = @HeaderID) ORder by nLineNo"
            Dim xDetCmd As SqlClient.SqlCommand
            xDetCmd = New SqlClient.SqlCommand(xSelectStr, xCon2)
            xDetCmd.Parameters.AddWithValue("@HeaderID", xFK_HeaderID)
            Dim xDa3 As SqlClient.SqlDataAdapter
            xDa3 = New SqlClient.SqlDataAdapter(xDetCmd)
            xDa3.Fill(xDs, "DetInfo")
            Dim xProvArr As New ArrayList
            Dim xTableLoop As Integer
            ' Null columns are skipped, which shifts later positions, so the practice number is
            ' found by its value.
            For xTableLoop = 0 To xDs.Tables("ProvInfo").Columns.Count - 1
                If IsDBNull(xDs.Tables("ProvInfo").Rows(0).Item(xTableLoop)) = False Then
                    xProvArr.Add(xDs.Tables("ProvInfo").Rows(0).Item(xTableLoop))
                End If
            Next
            ' IndexOf compares by value, so the first non-null column equal to nPracNo gets the
            ' label. Example: with tTitle null the list starts NameofPractice, nPracNo, so index 1
            ' holding 123 becomes "Practice Number: 123". If nPracNo itself is null it was
            ' skipped, IndexOf returns -1 and the assignment throws.
            Dim xPracIdx As Integer = xProvArr.IndexOf(xDs.Tables("ProvInfo").Rows(0).Item("nPracNo"))
            xProvArr(xPracIdx) = "Practice Number: " & xProvArr(xPracIdx)
            Dim XClaimRowArr As New ArrayList
            Dim xDateReceive As String
            ' GetBatchDateReceive returns 0 when the batch is missing or the query fails, so the
            ' first claim entry can be the text "0".
            xDateReceive = GetBatchDateReceive(xDs.Tables("ClaimInfo").Rows(0).Item("tBatchNo"))
            ' Positions matter: 0 receive date, 1 tMemberNo, 2 tDepName, 3 tDepNo, 4 tPracticeNo;
            ' the file name below reads positions 4, 1 and 3.
            XClaimRowArr.Add(xDateReceive)
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tMemberNo"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tDepName"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tDepNo"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tPracticeNo"))
            Dim xRowCountt As Integer = xDs.Tables("DetInfo").Rows.Count - 1
            Dim xDetArr As New ArrayList
            Dim xArBackup As New ArrayList
            ' Each detail row adds eight entries in a fixed order: a zero-based "ClaimLine n"
            ' label, dServIn, "tDepNo - tDepName", tTariffCode, tICD, tLineAmt, tErrCode and
            ' tErrReason, so the list length is eight times the row count. Only non-null error
            ' codes go to xArBackup for the description lookup.
            For xTableLoop = 0 To xRowCountt
                xDetArr.Add("ClaimLine " & xTableLoop)
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("dServIn"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tDepNo") & " - " & xDs.Tables("DetInfo").Rows(xTableLoop).Item("tDepName"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tTariffCode"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tICD"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tLineAmt"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tErrCode"))
                If IsDBNull(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tErrCode")) = False Then
                    xArBackup.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tErrCode"))
                End If
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tErrReason"))
            Next
            Dim xCode As Object
            Dim xArr As New ArrayList
            Dim xCounta As Integer
            ' Each code is trimmed and looked up in tblErrCodeAdditional; empty results are
            ' dropped, and repeats from lines sharing a code stay until MakeArUnique removes them
            ' at the call below.
            For Each xCode In xArBackup
                Dim xCodeDesc As String = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tErrCode", Trim(xCode), "tblErrCodeAdditional", , , "tErrDesc")
                If xCodeDesc.Length > 0 Then
                    xArr.Add(xCodeDesc)
                End If
                xCounta = xCounta + 1
            Next
            xCon2.Close()
            xCon.close()
            ' Month and day are padded to two digits, so month 3 becomes "03" and the date part
            ' has the form yyyyMMdd.
            Dim xMonth As String = DateAndTime.Month(Now())
            If Len(xMonth) = 1 Then xMonth = "0" & xMonth
            Dim xDay As String = DateAndTime.Day(Now())
            If Len(xDay) = 1 Then xDay = "0" & xDay
            ' Name layout: tPracticeNo_yyyyMMdd_1_tMemberNo_tDepNo_BATCH, where 1 is a sequence
            ' number. "/" is replaced because it would act as a path separator; an "_" inside the
            ' practice number would shift the parts that the clash check below splits apart.
            Dim xFileName As String = XClaimRowArr(4) & "_" & DateAndTime.Year(Now()) & xMonth & xDay & "_1" & "_" & XClaimRowArr(1) & "_" & XClaimRowArr(3) & "_" & xBatchNo.ToUpper
            xFileName = xFileName.Replace("/", "_")
            Dim xLoop2 As Integer
            ' When the name matches one already made in this run, part 2 of the split is bumped:
            ' "1" + 1 gives 2 under VB's numeric conversion, so _1_ becomes _2_. The loop keeps
            ' going with the new name, so with earlier names ..._1_ and ..._2_ stored in that
            ' order, a third clash ends at _3_.
            For xLoop2 = 0 To xCreatedLetters.Count - 1
                If xCreatedLetters(xLoop2) = xFileName Then
                    Dim xData As Object = xFileName.Split("_")
                    xFileName = XClaimRowArr(4) & "_" & DateAndTime.Year(Now()) & xMonth & xDay & "_" & xData(2) + 1 & "_" & XClaimRowArr(1) & "_" & XClaimRowArr(3) & "_" & xBatchNo.ToUpper
                    xFileName = xFileName.Replace("/", "_")
                End If
            Next
            ' The description list is de-duplicated here; the name is recorded afterwards so that
            ' later keys can detect clashes with it.
            CreateProviderLetter(xProvArr, XClaimRowArr, xDetArr, MakeArUnique(xArr), xFileName)
            xCreatedLetters.Add(xFileName)
            xDs.Clear()
        Next
        MsgBox("Provider letters created and saved")
    End Sub

    ''' <summary>
    ''' Returns dBatchReceive from the first tblBatchSummary row matching the batch number, or 0
    ''' when none matches or anything in the query throws; Finally closes the connection on every
    ''' path. The match uses LIKE, so % or _ in the batch number act as wildcards. No return type is
    ''' declared, so the result is Object.
    ''' </summary>
    Public Shared Function GetBatchDateReceive(ByVal xBatchNo As String)
        Dim batchCon As Object = New SqlClient.SqlConnection(My.Settings.conClaims)
        Try
            Dim ds As New DataSet
            batchCon.Open()
            Dim BatchCmd As Object = New SqlClient.SqlCommand
            BatchCmd = New SqlClient.SqlCommand("Select dBatchReceive from tblBatchSummary where tBatchNo like @BatchNo", batchCon)
            BatchCmd.Parameters.AddWithValue("@BatchNo", xBatchNo)
            Dim BatchDa As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(BatchCmd)
            BatchDa.Fill(ds, "Batches")
            If ds.Tables("Batches").Rows.Count > 0 Then
                Return ds.Tables("Batches").Rows(0).Item(0)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        Finally
            batchCon.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns a new ArrayList holding each distinct string of xAr once, leaving the input list
    ''' unchanged. A Nothing element would throw, since Hashtable rejects null keys.
    ''' </summary>
    Public Shared Function MakeArUnique(ByVal xAr As ArrayList)
        'dump array into temp object
        'dump temp arraylist into the Hashtable
        Dim objArrayList As ArrayList = New ArrayList(xAr)
        Dim objHashTable As New Hashtable
        For Each strData As String In objArrayList
            ' Setting by key adds or overwrites without error, so a repeated string just lands on
            ' its existing entry.
            objHashTable(strData) = Nothing
        Next
        'Remove the duplicate entries from the ArrayList
        objArrayList = New ArrayList(objHashTable.Keys)
        ' Keys come back in the Hashtable's internal order, which need not match the input order.
        Return objArrayList
    End Function


    ''' <summary>
    ''' Same flow as ProvLetterDriver, keyed by distinct PA_Number in lstPADetails. The differences:
    ''' the provider query adds tPracticeName, the claim list gains PA_Number at index 5 and
    ''' tSchemeCode at index 6, detail rows carry nine entries, error codes come from bErr, and the
    ''' letter goes to CreatePAProviderLetter with two empty trailing strings.
    ''' </summary>
    Public Shared Sub ProvPALetterDriver(ByVal xBatchNo As String)
        Dim xDs As DataSet
        Dim xParentDS As DataSet
        Dim xCmd As Object
        Dim xCon As Object
        Dim xSelectStr As String = "Select Distinct PA_Number from lstPADetails where tBatchNo = @BatchNo"
        xCon = New SqlClient.SqlConnection(My.Settings.conClaims)
        xCmd = New SqlClient.SqlCommand(xSelectStr, xCon)
        xCmd.Parameters.AddWithValue("@BatchNo", xBatchNo)
        Dim xDa As New SqlClient.SqlDataAdapter(xCmd)
        xParentDS = New DataSet
        xDs = New DataSet
        xDa.Fill(xParentDS, "HeaderInfo")
        Dim xRowCount As Integer = xParentDS.Tables("HeaderInfo").Rows.Count
        If xRowCount = 0 Then
            MsgBox("This batch was either not found or did not have any claims with rejections - No letters were created")
            Exit Sub
        End If
        Dim xCreatedLetters As New ArrayList
        Dim xLoop As Integer
        For xLoop = 0 To xRowCount - 1
            ' PA_Number must convert to Integer here; as in ProvLetterDriver, the pass relies on a
            ' lstPADetails row and a lstHCPAddress row existing for it.
            Dim xHeaderID As Integer = xParentDS.Tables("HeaderInfo").Rows(xLoop).Item("PA_Number")
            xSelectStr = "Select * from lstPADetails where PA_Number = " & xHeaderID
            Dim xCon2 As Object = New SqlClient.SqlConnection(My.Settings.conClaims)
            Dim xCmd2 As Object = New SqlClient.SqlCommand(xSelectStr, xCon2)
            Dim xDa2 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(xCmd2)
            xDa2.Fill(xDs, "ClaimInfo")
            Dim xPractNo As String = xDs.Tables("ClaimInfo").Rows(0).Item("tPracticeNo")
            xSelectStr = "Select tTitle, NameofPractice, nPracNo, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode,tPracticeName FROM lstHCPAddress where npracno = @PracNo"
            Dim xProvCmd As SqlClient.SqlCommand
            xProvCmd = New SqlClient.SqlCommand(xSelectStr, xCon2)
            xProvCmd.Parameters.AddWithValue("@PracNo", xPractNo)
            Dim xDa1 As SqlClient.SqlDataAdapter
            xDa1 = New SqlClient.SqlDataAdapter(xProvCmd)
            xDa1.Fill(xDs, "ProvInfo")

            ' The PA number is read again from the claim row, as text, to filter the detail lines.
            Dim xFK_HeaderID As String = xDs.Tables("ClaimInfo").Rows(0).Item("PA_Number")
            xSelectStr = "SELECT dServIn, tblPADetail.tDepNo, tDepname, dbo.tblPADetail.tTariffCode, dbo.tblPADetail.tICD, dbo.tblPADetail.tLineAmt, dbo.tblPAErr.tErrCode, dbo.tblPAErr.tErrReason, dbo.tblPAErr.tErrMsg, tToothNo, bErr, nUnits, nLineAmt_Benefit FROM dbo.tblPADetail LEFT OUTER JOIN dbo.tblPAErr ON dbo.tblPADetail.id = dbo.tblPAErr.FK_PADetailID WHERE(dbo.tblPADetail.PA_Number = @PANumber) Order by nLineNo"
            Dim xDetCmd As SqlClient.SqlCommand
            xDetCmd = New SqlClient.SqlCommand(xSelectStr, xCon2)
            xDetCmd.Parameters.AddWithValue("@PANumber", xFK_HeaderID)
            Dim xDa3 As SqlClient.SqlDataAdapter
            xDa3 = New SqlClient.SqlDataAdapter(xDetCmd)
            xDa3.Fill(xDs, "DetInfo")
            Dim xProvArr As New ArrayList
            Dim xTableLoop As Integer
            ' Null address columns are skipped as in ProvLetterDriver, and the extra tPracticeName
            ' column can add one more entry.
            For xTableLoop = 0 To xDs.Tables("ProvInfo").Columns.Count - 1
                If IsDBNull(xDs.Tables("ProvInfo").Rows(0).Item(xTableLoop)) = False Then
                    xProvArr.Add(xDs.Tables("ProvInfo").Rows(0).Item(xTableLoop))
                End If
            Next
            Dim xPracIdx As Integer = xProvArr.IndexOf(xDs.Tables("ProvInfo").Rows(0).Item("nPracNo"))
            xProvArr(xPracIdx) = "Practice Number: " & xProvArr(xPracIdx)
            Dim XClaimRowArr As New ArrayList
            Dim xDateReceive As String
            xDateReceive = GetBatchDateReceive(xDs.Tables("ClaimInfo").Rows(0).Item("tBatchNo"))
            XClaimRowArr.Add(xDateReceive)
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tMemberNo"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tDepName"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tDepNo"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tPracticeNo"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("PA_Number"))
            XClaimRowArr.Add(xDs.Tables("ClaimInfo").Rows(0).Item("tSchemeCode"))
            Dim xRowCountt As Integer = xDs.Tables("DetInfo").Rows.Count - 1
            Dim xDetArr As New ArrayList
            Dim xArBackup As New ArrayList
            ' Nine entries per detail row, with no dServIn: label, "tDepNo - tDepName",
            ' tTariffCode, tToothNo, nUnits, tICD, tLineAmt, nLineAmt_Benefit and bErr. Non-null
            ' bErr values are what gets looked up as error codes below.
            For xTableLoop = 0 To xRowCountt
                xDetArr.Add("ClaimLine " & xTableLoop)
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tDepNo") & " - " & xDs.Tables("DetInfo").Rows(xTableLoop).Item("tDepName"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tTariffCode"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tToothNo"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("nUnits"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tICD"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("tLineAmt"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("nLineAmt_Benefit"))
                xDetArr.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("bErr"))
                If IsDBNull(xDs.Tables("DetInfo").Rows(xTableLoop).Item("bErr")) = False Then
                    xArBackup.Add(xDs.Tables("DetInfo").Rows(xTableLoop).Item("bErr"))
                End If
            Next
            Dim xCode As Object
            Dim xArr As New ArrayList
            Dim xCounta As Integer
            For Each xCode In xArBackup
                Dim xCodeDesc As String = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tErrCode", Trim(xCode), "tblErrCodeAdditional", , , "tErrDesc")
                If xCodeDesc.Length > 0 Then
                    xArr.Add(xCodeDesc)
                End If
                xCounta = xCounta + 1
            Next
            xCon2.Close()
            xCon.close()
            Dim xMonth As String = DateAndTime.Month(Now())
            If Len(xMonth) = 1 Then xMonth = "0" & xMonth
            Dim xDay As String = DateAndTime.Day(Now())
            If Len(xDay) = 1 Then xDay = "0" & xDay
            ' Same naming and clash numbering as ProvLetterDriver. The PA number is not part of
            ' the name, so two PA numbers with the same tPracticeNo, tMemberNo and tDepNo in one
            ' run differ only in the sequence part.
            Dim xFileName As String = XClaimRowArr(4) & "_" & DateAndTime.Year(Now()) & xMonth & xDay & "_1" & "_" & XClaimRowArr(1) & "_" & XClaimRowArr(3) & "_" & xBatchNo.ToUpper
            xFileName = xFileName.Replace("/", "_")
            Dim xLoop2 As Integer
            For xLoop2 = 0 To xCreatedLetters.Count - 1
                If xCreatedLetters(xLoop2) = xFileName Then
                    Dim xData As Object = xFileName.Split("_")
                    xFileName = XClaimRowArr(4) & "_" & DateAndTime.Year(Now()) & xMonth & xDay & "_" & xData(2) + 1 & "_" & XClaimRowArr(1) & "_" & XClaimRowArr(3) & "_" & xBatchNo.ToUpper
                    xFileName = xFileName.Replace("/", "_")
                End If
            Next
            CreatePAProviderLetter(xProvArr, XClaimRowArr, xDetArr, MakeArUnique(xArr), xFileName, "", "")
            xCreatedLetters.Add(xFileName)
            xDs.Clear()
        Next
        MsgBox("Provider letters created and saved")
    End Sub
End Class
