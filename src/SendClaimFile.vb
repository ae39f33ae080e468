' Validates one claim batch from lstClaimOutput and writes it out as a pipe-delimited .dat file: a
' header line, one line per claim row, then "END". DoClaimOutputFileHeader runs five checks in a
' fixed order, and each returns Nothing or a message naming a field and claim id. It stops at the
' first message; otherwise it writes the header and passes the file name, sequence and scheme name
' to DoClaimOutputFileLines. That method appends the rows, zips the file, calls Move2Backup, logs
' the file, marks the batch Closed and queues the batch number on frmMove2FTP.xCreateList. Each
' method loads its own DataSet rather than sharing rows.
Imports System.IO
Imports Ionic.Zip
Imports System.Text.RegularExpressions

''' <summary>
''' Holds only shared methods; the single piece of class-level state is the quote constant below.
''' </summary>
Public Class SendClaimFile

    ''' <summary>
    ''' Single quote used to build the literal values 'Man' and 'Closed' inside SQL text.
    ''' </summary>
    Private Const q As String = "'"

    ''' <summary>
    ''' Entry point for one batch. It writes the file's first line and then chains into
    ''' DoClaimOutputFileLines, so callers never call the lines method directly for a new file.
    ''' </summary>
    Public Shared Sub DoClaimOutputFileHeader(xBatchNo As String)
        Dim xHeading As String

        ' The checks run in this order and the first non-empty result aborts with a message box,
        ' so no file, sequence or status change is made for a batch that fails any check.
        Dim xCheck As String = CheckField(xBatchNo)
        If Not String.IsNullOrEmpty(xCheck) Then
            MsgBox("Could not create the output file for batch " & xBatchNo & " because and Mandatory Field error has occured.  See claim and field " & xCheck, , Form1.Text)
            Exit Sub
        End If

        xCheck = CheckNum(xBatchNo)
        If Not String.IsNullOrEmpty(xCheck) Then
            MsgBox("Could not create the output file for batch " & xBatchNo & " because and Numeric Field error has occured.  See claim and field " & xCheck, , Form1.Text)
            Exit Sub
        End If

        xCheck = CheckUnits(xBatchNo)
        If Not String.IsNullOrEmpty(xCheck) Then
            MsgBox("Could not create the output file for batch " & xBatchNo & " because some unit fields are in error.  See claim and field " & xCheck, , Form1.Text)
            Exit Sub
        End If

        xCheck = CheckFieldLen(xBatchNo)
        If Not String.IsNullOrEmpty(xCheck) Then
            MsgBox("Could not create the output file for batch " & xBatchNo & " because some unit fields are in error.  See claim and field " & xCheck, , Form1.Text)
            Exit Sub
        End If

        xCheck = CheckBenefitAmounts(xBatchNo)
        If Not String.IsNullOrEmpty(xCheck) Then
            MsgBox("Could not create the output file for batch " & xBatchNo & " because the claimed amounts and benefit amount are in error " & xCheck, , Form1.Text)
            Exit Sub
        End If

        Dim xDS = New DataSet
        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        xDA.Fill(xDS, "ClaimInfo")

        Dim xCB = New SqlClient.SqlCommandBuilder(xDA) ' Does Auto Generate Insert, Update & Delete statements.

        ' Counted once here; the same count goes into the header and bounds both totals loops.
        Dim xCount As Integer = xDS.Tables("ClaimInfo").Rows.Count

        ' An empty batch ends here, before a sequence number is taken or a file is touched.
        If xCount = 0 Then
            MsgBox("No Records found in batch " & xBatchNo & " - No File created", , Form1.Text)
            Exit Sub

        End If

        Dim xInt As Integer
        Dim xTot As Decimal = 0.0
        Dim xBenAmt As Decimal = 0.0

        Dim xFileName As String
        Dim xDate As String = Nothing

        ' Builds yyyyMMdd by hand: each single-digit month or day gets a "0" put in front of it.
        ' For example, month 3 and day 7 give the year followed by "0", "3", "0", "7". The three
        ' Ifs cover each combination of one- and two-digit parts.
        xDate = Date.Today.Year.ToString & Date.Today.Month.ToString & Date.Today.Day.ToString
        If Len(Date.Today.Day.ToString) = 1 And Len(Date.Today.Month.ToString) > 1 Then
            xDate = Date.Today.Year.ToString & Date.Today.Month.ToString & 0 & Date.Today.Day.ToString
        End If
        If Len(Date.Today.Day.ToString) > 1 And Len(Date.Today.Month.ToString) = 1 Then
            xDate = Date.Today.Year.ToString & 0 & Date.Today.Month.ToString & Date.Today.Day.ToString
        End If
        If Len(Date.Today.Day.ToString) = 1 And Len(Date.Today.Month.ToString) = 1 Then
            xDate = Date.Today.Year.ToString & 0 & Date.Today.Month.ToString & 0 & Date.Today.Day.ToString
        End If

        ' The lookup result is split on "|". Piece 1 is used as the scheme code for the second
        ' lookup and for the totals rule below. Pieces 1 and 2 of the second lookup become the
        ' file-name prefix and the scheme name passed along.
        Dim xScheme As String = bdQuickFind(My.Settings.conClaims, "tBatchNo", xBatchNo, "lstClaimOutput", "", "", "tSchemeCode", "")
        Dim xAr As Object = xScheme.Split("|")
        Dim xScheme2 As String = bdQuickFind(My.Settings.conClaims, "tSchemeCode", xAr(1), "tblSchemeTable", "", "", "tSchemeClaimFilePrefix", "tSchemeName")
        Dim xAr2 As Object = xScheme2.Split("|")
        Dim xHeader As String = Format(Today, "dd-MMM-yyyy")
        Dim xSeq As Integer

        Dim xDate2 As String = Format(Today, "yyyy-MM-dd")
        ' The next sequence for today follows the value GetFileSeq reports. For example, 2 gives
        ' 3, and 0 or below restarts at 1. The same number goes into both the header and the file
        ' name.
        xSeq = GetFileSeq(xDate2, xAr2(2))
        If xSeq > 0 Then
            xSeq = xSeq + 1
        Else
            xSeq = 1
        End If

        '' Get Totals of Claim Amounts and Benefit Amounts
        If xAr(1) = "12" Then
            ' For scheme code "12", every row's benefit counts toward the benefit total, and a
            ' null benefit adds nothing. NewLineAmt is summed with no null check.
            For xInt = 0 To xCount - 1
                xTot = xTot + xDS.Tables("ClaimInfo").Rows(xInt)("NewLineAmt")
                If Not IsDBNull(xDS.Tables("ClaimInfo").Rows(xInt)("nLineAmt_Benefit")) Then
                    xBenAmt = xBenAmt + xDS.Tables("ClaimInfo").Rows(xInt)("nLineAmt_Benefit")
                Else
                    xBenAmt += 0.0

                End If

            Next xInt
        Else
            ' For other schemes a benefit counts only when it is non-null and the service date is
            ' on or after the cutoff string. This is the same rule the lines method uses to blank
            ' the benefit column.
            For xInt = 0 To xCount - 1
                xTot = xTot + xDS.Tables("ClaimInfo").Rows(xInt)("NewLineAmt")
                If Not IsDBNull(xDS.Tables("ClaimInfo").Rows(xInt)("nLineAmt_Benefit")) And xDS.Tables("ClaimInfo").Rows(xInt)("dServIn") >= "2013-09-01" Then
                    xBenAmt = xBenAmt + xDS.Tables("ClaimInfo").Rows(xInt)("nLineAmt_Benefit")
                Else
                    xBenAmt += 0.0

                End If

            Next xInt

        End If

        '' Set up Header record

        xHeading = xHeader & "|" & xSeq & "|" & xCount & "|" & xTot & "|" & xBenAmt & "|" & xBatchNo & vbCrLf

        '' Get File name 

        xFileName = String.Empty

        ' Name is <strClaimDir><prefix>_<yyyyMMdd>_<seq>.dat, for example
        ' <prefix>_20140307_3.dat.
        xFileName = My.Settings.strClaimDir & xAr2(1) & "_" & xDate & "_" & xSeq.ToString & ".dat"


        Try
            ' Deleting first means the header is always the first line even though AppendAllText
            ' is used. If either call fails, a message is shown and no claim lines are written.
            If File.Exists(xFileName) Then
                File.Delete(xFileName)
                File.AppendAllText(xFileName, xHeading)

            Else
                File.AppendAllText(xFileName, xHeading)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, , Form1.Text)
            Exit Sub

        End Try

        Dim xFlag As Boolean = True

        ' Sleeps in half-second steps while the file exists and IsFileOpen reports true, so the
        ' lines method starts appending only after that condition clears.
        Do
            Threading.Thread.Sleep(500)
        Loop While File.Exists(xFileName) And IsFileOpen(xFileName)

        DoClaimOutputFileLines(xBatchNo, xFileName, xSeq, xAr2(2))


    End Sub
    ''' <summary>
    ''' Appends one line per claim row to the file that already holds the header, then finishes the
    ''' batch. xSeqNo and xSchemeName come from the header step and are written to the log.
    ''' </summary>
    Public Shared Sub DoClaimOutputFileLines(xBatchNo As String, xFileName As String, xSeqNo As Integer, xSchemeName As String)
        Dim xHeading As String
        Dim xDS As New DataSet

        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        xDA.Fill(xDS, "ClaimInfo")
        Dim xCB = New SqlClient.SqlCommandBuilder(xDA) ' Does Auto Generate Insert, Update & Delete statements.

        Dim xCount As Integer = xDS.Tables("ClaimInfo").Rows.Count
        Dim xInt As Integer
        Dim xRefNo As String
        Dim xUnits As String
        Dim xDate2 As Date

        '' Now write all Individual Records

        For xInt = 0 To xCount - 1

            ' The column order written here is the file's record layout, and each value is
            ' followed by "|". Inserting or removing a field shifts every later column for
            ' whatever reads the file.
            xHeading = xDS.Tables("ClaimInfo").Rows(xInt).Item("id").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tMemberNo").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tDepNo").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("NewName").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("NewSurname").ToString & "|"
            xHeading = xHeading & Trim(xDS.Tables("ClaimInfo").Rows(xInt).Item("NewInitials").ToString) & "|"

            ' An empty date of birth leaves an empty column; otherwise the date is formatted like
            ' the header date.
            If String.IsNullOrEmpty(MNS(xDS.Tables("ClaimInfo").Rows(xInt).Item("NewDOB"))) Then
                xHeading = xHeading & "|"
            Else
                xHeading = xHeading & Format(xDS.Tables("ClaimInfo").Rows(xInt).Item("NewDOB"), "dd-MMM-yyyy") & "|"
            End If

            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tPracticeNo").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tRefPracNo").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tTreatingPracNo").ToString & "|"

            xRefNo = xDS.Tables("ClaimInfo").Rows(xInt).Item("tRefNo").ToString
            ' Strips every character that is not a letter, digit or space, then keeps at most 12
            ' characters. For example, "AB-12/34#5" becomes "AB12345".
            xRefNo = Regex.Replace(xRefNo, "[^0-9a-zA-Z ]+?", "")
            If Len(xRefNo) > 12 Then
                xRefNo = xRefNo.Substring(0, 12)
            End If
            xHeading = xHeading & xRefNo & "|"

            ' A null nUnits becomes an empty string through ToString, so both tests catch it.
            ' Empty units are written as 1.
            If IsDBNull(xDS.Tables("ClaimInfo").Rows(xInt).Item("nUnits").ToString) Or String.IsNullOrEmpty(xDS.Tables("ClaimInfo").Rows(xInt).Item("nUnits").ToString) Then
                xUnits = 1
            Else
                xUnits = xDS.Tables("ClaimInfo").Rows(xInt).Item("nUnits").ToString
            End If

            xHeading = xHeading & xUnits & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tTariffcode").ToString & "|"
            ' A modifier of "N" is written as an empty column.
            If MNS(xDS.Tables("ClaimInfo").Rows(xInt).Item("tModifier")) = "N" Then
                xHeading = xHeading & String.Empty & "|"
            Else
                xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tModifier").ToString & "|"
            End If

            xHeading = xHeading & Format(xDS.Tables("ClaimInfo").Rows(xInt).Item("dServIn"), "dd-MMM-yyyy") & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("NewLineAmt").ToString & "|"
            ' Only the "MomAdd" scheme name always writes the benefit. Other schemes leave the
            ' benefit column empty for service dates before the cutoff, which matches the header
            ' total.
            If xSchemeName = "MomAdd" Then
                xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("NewBenefitAmt").ToString & "|"
            Else
                If xDS.Tables("ClaimInfo").Rows(xInt).Item("dServIn") < "2013-09-01" Then
                    xHeading = xHeading & "|"
                Else
                    xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("NewBenefitAmt").ToString & "|"

                End If
            End If

            xHeading = xHeading & Trim(xDS.Tables("ClaimInfo").Rows(xInt).Item("ErrorCode").ToString) & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tXrefCode").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tSchemeName").ToString & "|"
            ' Auth codes longer than 10 characters are cut to their first 10.
            If Len(xDS.Tables("ClaimInfo").Rows(xInt).Item("tAuthcode").ToString) > 10 Then
                xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tAuthcode").ToString.Substring(0, 10) & "|"
            Else
                xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tAuthcode") & "|"
            End If
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tToothNo").ToString & "|"
            ' Writes an empty column plus the next separator, so the line gets a blank field here
            ' without any value from the row.
            xHeading = xHeading & "||" ' Adjustment Code
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tCPTCode").ToString & "|"
            xHeading = xHeading & xDS.Tables("ClaimInfo").Rows(xInt).Item("tICD").ToString.ToUpper & "|"
            xHeading = xHeading & "||"
            xHeading = xHeading & "||0"

            ' Pay indicator "N" or empty writes a bare "|" as the last field; any other value
            ' writes "|R".
            If Not String.IsNullOrEmpty(xDS.Tables("ClaimInfo").Rows(xInt).Item("tPayInd").ToString) Then
                If xDS.Tables("ClaimInfo").Rows(xInt).Item("tPayInd") = "N" Then
                    xHeading = xHeading & "|"
                Else
                    xHeading = xHeading & "|" & "R"
                End If
            Else
                xHeading = xHeading & "|"
            End If

            xHeading = xHeading & vbCrLf

            File.AppendAllText(xFileName, xHeading)


        Next xInt
        ' "END" is written with no line break after it, so it is the final text of the file.
        File.AppendAllText(xFileName, "END")

        ' Check if File has been completed

        Do
            Threading.Thread.Sleep(500)
        Loop While File.Exists(xFileName) And IsFileOpen(xFileName)


        ' Swaps the last three characters for "zip", so "name.dat" becomes "name.zip" in the same
        ' folder.
        Dim zipFileName As String = Left(xFileName, Len(xFileName) - 3) & "zip"

        Dim _files As ZipFile = New ZipFile

        Try
            ' The empty directory argument places the .dat at the root of the archive. A
            ' ZipException stops here, before the backup, the log entry and the status updates.
            _files.AddFile(xFileName, "")
            _files.Save(zipFileName)

        Catch ex As ZipException
            MsgBox(ex.Message, , Form1.Text)
            Exit Sub
        End Try

        '' To avoid the zipped file being locked by the Zip process When zipped and moved straight away
        Try
            ' A zip error stops above; a backup error is only shown to the user. Logging, closing
            ' and queuing still run after it.
            frmStartClaimOutput.Move2Backup(xFileName)
        Catch ex As Exception
            MsgBox(ex.Message, , Form1.Text)
        End Try

        '   Write to Log file

        Dim xFileSummary As String

        xDate2 = Date.Parse(CStr(Date.Today))

        xFileSummary = Format(Today, "yyyy-MM-dd")

        ' The insert runs on the conSTR connection, not conClaims, and is executed through the
        ' adapter's select command when Fill is called; it returns no rows.
        xDA = New SqlClient.SqlDataAdapter("Insert into tblEDIOutputLog Values(@FileName, @BatchNo, @SeqNo, @FileSummary, @SchemeName)", My.Settings.conSTR)
        xDA.SelectCommand.Parameters.AddWithValue("@FileName", xFileName)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        xDA.SelectCommand.Parameters.AddWithValue("@SeqNo", xSeqNo)
        xDA.SelectCommand.Parameters.AddWithValue("@FileSummary", xFileSummary)
        xDA.SelectCommand.Parameters.AddWithValue("@SchemeName", xSchemeName)
        Dim xCB2 = New SqlClient.SqlCommandBuilder(xDA) ' Does Auto Generate Insert, Update & Delete statements.
        xDA.Fill(xDS, "ClaimLog")

        '''' Update Batch to Closed
        xDA = New SqlClient.SqlDataAdapter("Update tblBatchSummary Set tStatus = " & q & "Closed" & q & " Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        Dim xCB3 = New SqlClient.SqlCommandBuilder(xDA) ' Does Auto Generate Insert, Update & Delete statements.
        xDA.Fill(xDS, "ClaimInfo")

        ' The batch summary and then the claim headers of the batch are set to Closed, each
        ' statement run through Fill in the same way as the log insert.
        xDA = New SqlClient.SqlDataAdapter("Update tblClaimHeader Set tStatus = " & q & "Closed" & q & " Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        Dim xCB4 = New SqlClient.SqlCommandBuilder(xDA) ' Does Auto Generate Insert, Update & Delete statements.
        xDA.Fill(xDS, "ClaimInfo")

        ' Queued only after a successful zip, so a batch that fails zipping is neither logged,
        ' closed nor queued.
        frmMove2FTP.xCreateList.Add(xBatchNo)

    End Sub


    ''' <summary>
    ''' Returns Nothing when every mandatory field holds a value in every row of the batch;
    ''' otherwise it returns a message for the first empty field found.
    ''' </summary>
    Public Shared Function CheckField(xBatch As String) As Object
        Dim xDS As New DataSet

        ' The mandatory field list comes from tblCheckFields rows typed 'Man'. Each txtFieldName
        ' must be a column of lstClaimOutput, or the row indexer below throws.
        Dim xDA2 As New SqlClient.SqlDataAdapter("Select * From tblCheckFields Where txtCheckType = " & q & "Man" & q, My.Settings.conSTR)

        xDA2.Fill(xDS, "CheckInfo")

        Dim xInt As Integer
        Dim xFieldArray As New ArrayList

        For Each tDR As DataRow In xDS.Tables("CheckInfo").Rows

            xFieldArray.Add(xDS.Tables("CheckInfo").Rows(xInt).Item("txtFieldName"))
            xInt += 1
        Next tDR


        ''''   At this point we have all mandatory fields in an array and the data in the Tables DataSet  xDS
        '''' Next we have to check if ANY of these are null from the Output Table

        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatch)
        xDA.Fill(xDS, "ClaimInfo")

        Dim xInt2 As Integer
        Dim xAr As New ArrayList
        Dim xText As String = Nothing

        '' For all rows in the Claim Output Table
        For Each xDR2 As DataRow In xDS.Tables("ClaimInfo").Rows
            '' For the Length of the Mandatory Fields table                
            For xInt2 = 0 To xFieldArray.Count - 1
                ' Collects this row's values in the same order as the field names, so a matching
                ' index gives the field name for the message.
                xAr.Add(xDR2.Item(xFieldArray(xInt2).ToString))

            Next xInt2

            ''''  The xAR now has all values of the Mandatory Fields for a Row 
            ''' Now check if any of these are null
            xInt2 = 0
            ' Once xText is set, this loop no longer runs for later rows, so the message names the
            ' first empty field of the first failing row. A null shows as empty through ToString.
            Do While xText Is Nothing And xInt2 <= xAr.Count - 1
                If String.IsNullOrEmpty(xAr(xInt2).ToString) Then
                    xText = "Field " & xFieldArray(xInt2) & " Claim No " & xDR2.Item("id")
                End If
                xInt2 += 1
            Loop
            xAr.Clear()

        Next xDR2
        xDS.Dispose()
        Return xText
    End Function
    ''' <summary>
    ''' Same pattern as CheckField, using the fields typed 'Num'. It returns the first non-empty
    ''' value that IsNumeric rejects.
    ''' </summary>
    Private Shared Function CheckNum(xBatch As String) As Object
        Dim xDS As New DataSet

        Dim xDA2 As New SqlClient.SqlDataAdapter("Select * From tblCheckFields Where txtCheckType = 'Num'", My.Settings.conSTR)

        xDA2.Fill(xDS, "CheckInfo")

        Dim xInt As Integer
        Dim xFieldArray As New ArrayList

        For Each tDR As DataRow In xDS.Tables("CheckInfo").Rows

            xFieldArray.Add(xDS.Tables("CheckInfo").Rows(xInt).Item("txtFieldName"))
            xInt += 1
        Next tDR

        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatch)
        xDA.Fill(xDS, "ClaimInfo")

        Dim xInt2 As Integer
        Dim xAr As New ArrayList
        Dim xText As String = Nothing

        '' For all rows in the Claim Output Table
        For Each xDR2 As DataRow In xDS.Tables("ClaimInfo").Rows
            '' For the Length of the Numeric Fields table                
            For xInt2 = 0 To xFieldArray.Count - 1
                xAr.Add(xDR2.Item(xFieldArray(xInt2).ToString))

            Next xInt2

            '''' Now check if any of these are NOT numeric
            xInt2 = 0
            Do While xText Is Nothing And xInt2 <= xAr.Count - 1
                ' Empty and null values are skipped here; only the mandatory check rejects them.
                If Not String.IsNullOrEmpty(xAr(xInt2).ToString) Then
                    If Not IsNumeric(xAr(xInt2)) Then
                        xText = "Field " & xFieldArray(xInt2) & " Claim No " & xDR2.Item("id")
                    End If
                End If
                xInt2 += 1
            Loop
            xAr.Clear()

        Next xDR2
        xDS.Dispose()
        Return xText

    End Function
    ''' <summary>
    ''' Flags any row whose nUnits is above 1. The loop does not stop, so the message names the last
    ''' such row in the batch.
    ''' </summary>
    Private Shared Function CheckUnits(xBatchNo As String) As Object
        Dim xDS As New DataSet

        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        xDA.Fill(xDS, "ClaimInfo")

        Dim xInt As Integer
        Dim xFieldArray As New ArrayList
        Dim xText As String = Nothing

        For Each tDR As DataRow In xDS.Tables("ClaimInfo").Rows
            If tDR.Item("nUnits") > 1 Then
                xText = "Field Units Claim No " & tDR.Item("id")
            End If
        Next tDR

        xDS.Dispose()
        Return xText

    End Function

    ''' <summary>
    ''' A non-null ErrorCode must be exactly 3 characters long, and null codes are allowed. For
    ''' example, "52" or "5260" fails, while "526" passes. The last failing row is the one reported.
    ''' </summary>
    Private Shared Function CheckFieldLen(xBatchNo As String) As Object
        Dim xDS As New DataSet

        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)
        xDA.Fill(xDS, "ClaimInfo")

        Dim xInt As Integer
        Dim xFieldArray As New ArrayList
        Dim xText As String = Nothing

        For Each tDR As DataRow In xDS.Tables("ClaimInfo").Rows
            If Not IsDBNull(tDR.Item("ErrorCode")) Then  ' Remove DBNulls
                If Len(tDR.Item("ErrorCode")) > 3 Or Len(tDR.Item("ErrorCode")) < 3 Then
                    xText = "Error code too long or short Claim No " & tDR.Item("id")
                End If
            End If
        Next tDR

        xDS.Dispose()
        Return xText

    End Function
    ''' <summary>
    ''' Checks that benefit amounts agree with error codes for scheme codes "12" and "10"; any other
    ''' scheme code returns Nothing. Later checks and later rows overwrite xText, so only the last
    ''' problem found is returned.
    ''' </summary>
    Private Shared Function CheckBenefitAmounts(xBatchNo As String) As Object
        Dim xDS As New DataSet

        Dim xDA As New SqlClient.SqlDataAdapter("Select * From  lstClaimOutput Where tBatchNo = @BatchNo", My.Settings.conClaims)
        xDA.SelectCommand.Parameters.AddWithValue("@BatchNo", xBatchNo)

        xDA.Fill(xDS, "ClaimInfo")

        Dim xInt As Integer
        Dim xFieldArray As New ArrayList
        Dim xText As String = Nothing
        If xDS.Tables("ClaimInfo").Rows.Count = 0 Then
            xDS.Dispose()
            Return xText
        End If
        ' The first row's scheme code picks the rule set for every row in the batch.
        Dim xScheme As String = xDS.Tables("ClaimInfo").Rows(0).Item("tSchemeCode")
        Dim xDate As Date = xDS.Tables("ClaimInfo").Rows(0).Item("dServIn")

        If xScheme = "12" Then
            For Each tDR As DataRow In xDS.Tables("ClaimInfo").Rows
                ' A null benefit, which the header totals allow for this scheme, counts as 0.
                Dim xBenefit As Decimal = If(IsDBNull(tDR.Item("nLineAmt_Benefit")), 0, tDR.Item("nLineAmt_Benefit"))
                ' A line amount above the benefit with no error code is reported. For example,
                ' tLineAmt 100 and benefit 80 with an empty code fails.
                If (tDR.Item("tLineAmt") - xBenefit > 0) And (String.IsNullOrEmpty(tDR.Item("ErrorCode").ToString)) Then   ' Overprice Code
                    xText = "Should have error code Overprice Error code " & tDR.Item("id") & " Claim No " & tDR.Item("tClaimNo")
                End If

                ' Any error code other than "526" requires a benefit of 0. For example, code "123"
                ' with benefit 5 fails.
                If (Not String.IsNullOrEmpty(tDR.Item("ErrorCode").ToString) And tDR.Item("ErrorCode").ToString <> "526") And (xBenefit > 0) Then   ' Overprice Code
                    xText = "Rejection should have zero benefit amount " & tDR.Item("id") & " Claim No " & tDR.Item("tClaimNo")
                End If

                ' Code "526" requires a benefit above 0, so it pairs with a partly paid line.
                If (xBenefit = 0) And (tDR.Item("ErrorCode").ToString = "526") Then   ' Overprice Code
                    xText = "A benefit amount of 0 is not allowed with this " & tDR.Item("ErrorCode").ToString & " error code" & tDR.Item("id") & " Claim No " & tDR.Item("tClaimNo")

                End If

            Next tDR
            xDS.Dispose()
        End If
        If xScheme = "10" Then
            For Each tDR As DataRow In xDS.Tables("ClaimInfo").Rows
                ' Scheme "10" rows dated before the cutoff are not checked. The same three rules
                ' then apply with "585" in place of "526", and a null benefit is not replaced by 0
                ' here.
                If tDR.Item("dServIn") >= "2013-09-01" Then
                    If (tDR.Item("tLineAmt") - tDR.Item("nLineAmt_Benefit") > 0) And (String.IsNullOrEmpty(tDR.Item("ErrorCode").ToString)) Then   ' Overprice Code
                        xText = "Should have error code 585 " & tDR.Item("id") & " Claim No " & tDR.Item("tClaimNo")
                    End If

                    If (Not String.IsNullOrEmpty(tDR.Item("ErrorCode").ToString) And tDR.Item("ErrorCode").ToString <> "585") And (tDR.Item("nLineAmt_Benefit") > 0) Then   ' Overprice Code
                        xText = "Rejection should have zero benefit amount " & tDR.Item("id") & " Claim No " & tDR.Item("tClaimNo")
                    End If

                    If (tDR.Item("nLineAmt_Benefit") = 0) And (tDR.Item("ErrorCode").ToString = "585") Then   ' Overprice Code
                        xText = "A benefit amount of 0 is not allowed with code " & tDR.Item("ErrorCode").ToString & " error code. " & tDR.Item("id") & " Claim No " & tDR.Item("tClaimNo")

                    End If
                End If

            Next tDR
            xDS.Dispose()
        End If
        ' Nothing means the batch passed, and the header step treats an empty string the same way.
        Return xText
    End Function
End Class
