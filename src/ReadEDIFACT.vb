Imports System.IO

Partial Public Class ReadEDIFACT

    ''' <summary>
    ''' The EDIFACT segment terminator. Splitting on it gives one segment per array element, with
    ''' any line breaks left inside the elements.
    ''' </summary>
    Private Const q As String = "'"
    Public Shared xUNZCounter As Integer
    Public Shared xPlaceHolder As Integer
    Public Shared xSender As String
    Public Shared xTariffCtr As Integer
    Public Shared xValueCtr As Double

    Private Shared xClaimLineFields As New ArrayList
    ''' New code for checking
    Private Shared xLineNo As Integer
    Private Shared intNoOfClaims As Integer
    Private Shared xTotClaimValue As Double
    Private Shared xBatchClaimTotal As Double
    Private Shared xClaimLabValue As Double ''''Holding variable for lab cost - when labrate is added
    Private Shared xLabValue As Double
    Private Shared xLog As String ''log entry for file entries

    Public Shared CountMultiClaim As Integer
    Public Shared SplitClaims As Boolean = False
    Public Shared SplitDate As Date

    Public Shared Sub ReadIntoMain(ByVal xFile As String, ByVal dr As DataRow) ''''To Extract EDI contents into Main table

        xLog = My.User.Name & " - User Name"
        xLog = xLog & vbCrLf & My.Computer.Name & " - Computer Name"
        xLog = xLog & vbCrLf & Now.ToLongTimeString & " Program started"

        Dim entirefile, logMsg As String
        Dim objStreamReader As StreamReader

        entirefile = String.Empty
        xPlaceHolder = 0

        Dim strArr1 As String()
        Dim arrline As String()

        strArr1 = Nothing
        arrline = Nothing

        ''''''''''''''''''''''''''''''''''''Start Processing the input file

        Dim xFileName, xFilePath As String

        xFilePath = My.Settings.strFileDir ''''Main Folder location

        xFileName = xFilePath & xFile ''''Complete file name

        Try
            objStreamReader = New StreamReader(xFileName)

            entirefile = objStreamReader.ReadToEnd ''''Reads the complete file and places it in a string
            strArr1 = entirefile.Split(q) '''''Split each line into an array of strings
            objStreamReader.Close()
        Catch ex As Exception
            logMsg = "Edifcact Reader Msg No 1 - " & entirefile & ex.Message
            DoLogFileEntry(xFile & " - " & logMsg & " " & Now.ToShortTimeString)
            dr("txtEDIMessage") = ex.Message
            Exit Sub
        End Try

        xSlitClaim()

        Dim myDataSet As DataSet ''''Dataset for writing to Main Table

        Dim myCommandBuilder As SqlClient.SqlCommandBuilder

        '' Create adapter and have it update the database when database is 
        '' modified via the dataset
        Dim myDataAdapter As SqlClient.SqlDataAdapter
        myDataAdapter = New SqlClient.SqlDataAdapter("Select Top(10) * from EDIClaimInput", My.Settings.conSTR)

        '' Creates and initializes the dataset
        myDataSet = New DataSet
        myDataAdapter.Fill(myDataSet, "ClaimLog")

        myCommandBuilder = New SqlClient.SqlCommandBuilder(myDataAdapter)
        Dim sqlrowDataRow As DataRow = Nothing

        If strArr1.Length() > 0 Then ''''i.e. Records exist in file
            myDataSet.Tables(0).Clear()
            sqlrowDataRow = myDataSet.Tables(0).NewRow()
            sqlrowDataRow("txtBatchNo") = "New"

            xSender = String.Empty

        End If
        ' A single element means no terminator was found, so the content is not treated as
        ' segments.
        If strArr1.Length() = 0 Or strArr1.Length() = 1 Then ''''i.e. no records in file
            MsgBox("Reading file - " & xFile & " and the file either contained no records or is in the incorrect format")
            DoLogFileEntry(xFile & " - file either contained no records or is in the incorrect format " & Now.ToShortTimeString)
            dr("txtEDIMessage") = "The file contained no records or is in the incorrect format"
            dr("txtSwitchID") = xSender
            Exit Sub
        End If

        xLog = xLog & vbCrLf & Now.ToLongTimeString & "Start to Read file " & xFile

        'start of main logic where the contents of the EDI file are moved to the EDI Claim Input table
        While xPlaceHolder < strArr1.Length() - 1

            ' Per-claim accumulators, reset before each header and line group is read.
            xValueCtr = 0
            xTariffCtr = 0
            xClaimLabValue = 0
            
            ReadGroup1(CType(strArr1, Array), xFile) '' calls the group 1 proc

            ReadGroup2(CType(strArr1, Array)) '' calls the group 2 proc

            Dim xEDILink As Integer = CType(EDIFunctions.GetLastID(), Long)

            UpdateLineRecs(xEDILink)
            ' Guards the index on the next line, since group processing may have moved past the
            ' last segment.
            If xPlaceHolder + 1 >= strArr1.Length Then Exit While

            ''''''Get Running Total
            If strArr1(xPlaceHolder + 1).StartsWith("CNT") Then
                Dim xCNT As Object
                Dim xPlaceHolder2 As Integer = xPlaceHolder + 1
                ' Walks every CNT segment directly after the claim. Each is "CNT+qualifier:value",
                ' and only qualifiers 25, 26 and 27 are added to the claim total.
                Do Until Not strArr1(xPlaceHolder2).StartsWith("CNT") ''''Multiple Counts
                    xCNT = strArr1(xPlaceHolder2).Split("+")
                    Dim xCNTSplit = xCNT(1).split(":")
                    If xCNTSplit(0) = 25 Or xCNTSplit(0) = 26 Or xCNTSplit(0) = 27 Then
                        xTotClaimValue += xCNTSplit(1)
                    End If
                    xPlaceHolder2 += 1
                Loop

                If Math.Round(xValueCtr - xClaimLabValue, 2) <> Math.Round(xTotClaimValue, 2) Then
                    xValueCtr = xValueCtr ''''Trap
                    DoLogFileEntry(xFile & " - One or more claims does not balance " & Now.ToLongTimeString)
                    dr("txtEDIMessage") = "One or more claims does not balance"
                    dr("txtSwitchID") = xSender
                End If

            End If

            ' Cleared per claim, otherwise CNT totals would carry into the next claim's
            ' comparison.
            xTotClaimValue = 0

            Form1.Form1_ProbarLbl2.Text = xPlaceHolder.ToString & " of " & CStr(strArr1.Length() - 1)
            Form1.Form1_ProbarLbl2.Refresh()
        End While
        xLog = xLog & vbCrLf & Now.ToLongTimeString & "Checking File totals "
        ReadGroup4(CType(strArr1, Array)) '' end - checks the total number of claims in the file against the UNZ field (also checks total value of claims in the file)

        Form1.Form1_ProbarLbl2.Text = xPlaceHolder.ToString & " of " & CStr(strArr1.Length() - 1)
        Form1.Form1_ProbarLbl2.Refresh()

        Dim intTotRecs As Integer
        Dim arEDIData2 As Object

        Dim strFooter As String

        ''''''''''''''checks count of claim records riunning total
        strFooter = strArr1(strArr1.Length() - 2)
        arEDIData2 = strFooter.Split("+")
        '''Check total record count 
        If strArr1(xPlaceHolder - 1) = "" Then
            intTotRecs = CType(arEDIData2(1), Integer)
        Else
            intTotRecs = CType(arEDIData2(1), Integer)
        End If
        ''''''''''''''''checks count of claim records

        If xUNZCounter <> intNoOfClaims Then '''Need to double check
            MsgBox("The Batch did not balance.  Please check File " & xFile)
            Dim xSwID As String = EDIFunctions.bdQuickFind(My.Settings.conSTR, "tSwitchID", xSender, "tblSwitchInfo", "", "", Nothing, Nothing)

            If String.IsNullOrEmpty(xSwID) Then '''Switch not known
                DoLogFileEntry(xFile & " - File out of balance - Claims loaded " & xUNZCounter & " versus " & intTotRecs & " THE SWITCH " & xSender & " IS ALSO UNKNOWN " & Now.ToShortTimeString)
            Else
                DoLogFileEntry(xFile & " - File out of balance - Claims loaded " & xUNZCounter & " versus " & intTotRecs & " " & Now.ToShortTimeString)
            End If
            dr("txtEDIMessage") = "Number of claims in file is out of balance - Claim File stated total " & xUNZCounter
            dr("numClaimCount") = intNoOfClaims.ToString
            dr("txtSwitchID") = xSender
        Else
            Dim xSwID As String = EDIFunctions.bdQuickFind(My.Settings.conSTR, "tSwitchID", xSender, "tblSwitchInfo", "", "", Nothing, Nothing)

            If String.IsNullOrEmpty(xSwID) Then
                DoLogFileEntry(xFile & " - " & xUNZCounter & " loaded OK BUT SWITCH " & xSender & " NOT REGISTRED - " & Now.ToShortTimeString)
            Else
                DoLogFileEntry(xFile & " - " & xUNZCounter & " loaded OK " & Now.ToShortTimeString)
            End If

            dr("txtEDIMessage") = "File loaded"
            dr("numClaimCount") = intNoOfClaims.ToString
            dr("txtSwitchID") = xSender
        End If

        ' These counters are Shared and survive between calls, so they are cleared before the next
        ' file.
        xUNZCounter = 0 '''resets
        xLog = xLog & vbCrLf & Now.ToLongTimeString & "Checking Headers for errors "
        Form1.Form1_ProbarLbl1.Text = "Checking Header errors for " & xFile
        Form1.Form1_ProbarLbl2.Text = ""
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Refresh()
        CheckHeaderErr(xFile, "New", False) ''''Calls code to check for errors in header against valied tariff codes    Base installation 

        GC.Collect()
        xLog = xLog & vbCrLf & Now.ToLongTimeString & "Checking Details for errors "
        Form1.Form1_ProbarLbl1.Text = "Checking Line errors for " & xFile
        Form1.Form1_ProbarLbl2.Text = ""
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Refresh()
        CheckLineErr(xFile, "New") ''''Calls code to check for errors in Line items against valied tariff codes    Base installation 

        xLog = xLog & vbCrLf & Now.ToLongTimeString & "Updating batch numbers "
        Form1.Form1_ProbarLbl1.Text = "Updating batch numbers for " & xFile
        Form1.Form1_ProbarLbl2.Text = ""
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Refresh()
        UpdateBatch(xFile, intNoOfClaims, "New")
        intNoOfClaims = 0
        dr("txtClaimTotal") = (xBatchClaimTotal + xLabValue).ToString

        ' Cleared after being written to dr because they are Shared and would otherwise add into
        ' the next file's total.
        xBatchClaimTotal = 0
        xLabValue = 0
        myDataSet.Dispose()
        Form1.Form1_ProbarLbl1.Text = "Doing logfile entries " & xFile
        Form1.Form1_ProbarLbl2.Text = ""
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Refresh()

        DotmpTimeLog(xLog)

    End Sub


    ''' <summary>
    ''' Fills one new EDIClaimInput header row from the segments starting at xPlaceHolder, then
    ''' advances xPlaceHolder for the group 2 reader.
    ''' </summary>
    Public Shared Sub ReadGroup1(ByVal DirList As Array, ByVal xFile As String) ''''Sub for Insertion of Header information into EDIClaimInput sub for ReadIntoMain
        Dim xMultiCount As Integer = 0
        Dim str, str1, wort, xnadBT, xNadQ As String

        Dim EDIData1 As Object()
        Dim inti As Integer

        Dim myDataSet As DataSet ''''Dataset for writing to Main Table
        Dim myCommandBuilder As SqlClient.SqlCommandBuilder

        '' Creates and initializes the dataset
        myDataSet = New DataSet

        '' Create adapter and have it update the database when database is 
        '' modified via the dataset
        Dim myDataAdapter As SqlClient.SqlDataAdapter
        ' The select only supplies the table schema for the command builder. The fetched rows are
        ' cleared before the new row is added.
        myDataAdapter = New SqlClient.SqlDataAdapter("Select Top(10) * from EDIClaimInput", My.Settings.conSTR)

        myDataAdapter.Fill(myDataSet, "ClaimLog")

        myCommandBuilder = New SqlClient.SqlCommandBuilder(myDataAdapter)

        Dim sqlrowDataRow As DataRow = Nothing

        myDataSet.Tables(0).Clear()
        sqlrowDataRow = myDataSet.Tables(0).NewRow()
        sqlrowDataRow("txtBatchNo") = "New"
        sqlrowDataRow("txtPrevBatchNo") = Nothing
        sqlrowDataRow("dteUpdateDate") = Now
        sqlrowDataRow("txtUpdateUser") = My.User.Name

        Dim xline As String = Nothing

        Dim PrevLine As String = Nothing 'used for checking under different claim scenario

        For inti = xPlaceHolder To DirList.Length() - 1

            ' A DTM that did not follow DCR ends the header. On the next pass the row is saved and
            ' xPlaceHolder is set to that DTM's index, so group 2 starts at it.
            If xMultiCount > 0 Then '''''Current claim was skipped as was a multi

                xPlaceHolder = inti - 1

                ' LoadDataRow with True leaves the row Unchanged, so SetAdded on Rows(0), the only
                ' row after the Clear, is what makes Update send an INSERT. Without it nothing is
                ' written.
                myDataSet.Tables(0).LoadDataRow(sqlrowDataRow.ItemArray, True) ''''lets me create first blank record outside loop
                myDataSet.Tables("ClaimLog").AcceptChanges()

                ''''Mark it as having been added. 
                myDataSet.Tables("ClaimLog").Rows(0).SetAdded()
                Try
                    ' An insert failure is only shown in a message box, and the sub still exits.
                    myDataAdapter.Update(myDataSet.Tables("ClaimLog"))
                Catch ex As Exception
                    MsgBox("Claim Log ----- " & ex.Message)
                End Try
                Exit Sub
            Else


                EDIData1 = CType(DirList(inti).split("+"), Object())

                xline = Trim(EDIData1(0).ToString) '''''removes whitespace left and right
                xline = xline.TrimStart(vbLf) '''trims LF at start of sting

                sqlrowDataRow("txtFileName") = xFile

                '''''checks that before first compare no hidden 'whitespace is there

                Dim xLen As Integer = Len(xline)
                If xLen > 3 Then
                    ' Keeps only the last three characters, because Trim removes spaces and
                    ' TrimStart only a leading LF. Example: CR LF "UNH" gives "UNH" after the LF
                    ' goes and the CR is cut off here.
                    xline = xline.Remove(0, xLen - 3)
                End If
                ' A segment with too few elements, or a qualifier that maps to no column, is
                ' skipped without a message.
                Try
                    Select Case xline
                        Case "UNZ"
                            ' The UNZ count is added rather than assigned, so it accumulates
                            ' across every UNZ segment in the file.
                            xUNZCounter = xUNZCounter + EDIData1(1)

                        Case "UNB"

                            sqlrowDataRow("Interchange_Sender") = EDIData1(2).ToString
                            xSender = EDIData1(2).ToString

                        Case "UNH"
                            sqlrowDataRow("Interchange_Number") = EDIData1(1)
                            ' Each UNH starts a new message, counted as one claim. Line numbering
                            ' restarts at 1.
                            intNoOfClaims = intNoOfClaims + 1

                            xLineNo = 1


                        Case "BGM"
                            Dim varmsgSplit As Object = EDIData1(3).split(":")

                            str = CStr(varmsgSplit(0))

                            str1 = CStr(varmsgSplit(1))

                            wort = CStr(varmsgSplit(2))

                            sqlrowDataRow("Msg_Date") = EDIFunctions.ConvertDate(str1, wort) ''''EDI acknowledgement date for switch
                            sqlrowDataRow("Interchange_Sender") = MNS(xSender)

                            Dim varmsgSplit1 As Object = EDIData1(5).split(":")

                            ' The batch number is only taken when element 5 carries the BAT
                            ' qualifier.
                            If varmsgSplit1(0) = "BAT" Then
                                sqlrowDataRow("Msg_BatchNo") = varmsgSplit1(1)
                            End If
                            CountMultiClaim = 0
                        Case "DCR"
                            Dim varmsgSplit As Object = EDIData1(2).split(":") ''''for format claim no:doc. Type:auth;;Y
                            sqlrowDataRow("DCR_DocType") = varmsgSplit(0)
                            sqlrowDataRow("DCR_OriginalClaimNo") = varmsgSplit(1)
                            sqlrowDataRow("DCR_DocReq") = EDIData1(1)

                        Case "DTM"
                            ' Only a DTM directly after DCR belongs to the header. Any other DTM
                            ' marks the end of the header segments.
                            If PrevLine = "DCR" Then
                                Dim varmsgSplit As Object = EDIData1(1).split(":")
                                xnadBT = CStr(EDIFunctions.GetQuailifiedField(varmsgSplit(0), xline)) '''Derives field name
                                sqlrowDataRow(xnadBT) = EDIFunctions.ConvertDate(varmsgSplit(1), varmsgSplit(2)) ''''EDI acknowledgement date for receipt of media file

                            Else
                                xMultiCount = xMultiCount + 1
                            End If

                        Case "NAD"
                            xNadQ = CStr(EDIData1(1))

                            xnadBT = CStr(EDIFunctions.GetQuailifiedField(xNadQ, xline))

                            ' MN and MIN qualifiers carry their value in element 4; all others use
                            ' element 2.
                            If xNadQ = "MN" Or xNadQ = "MIN" Then
                                sqlrowDataRow(xnadBT) = EDIData1(4)
                            Else
                                sqlrowDataRow(xnadBT) = EDIData1(2)
                            End If
                        Case "RFF" ''''Auth code in email address (held in Interchange_Reciever) or Employees OHP or referring Drs no
                            Dim varmsgSplit As Object = EDIData1(1).split(":") '''For Referral Doctors number

                            Dim xqflrff As String = CStr(EDIFunctions.GetQuailifiedField(CStr(varmsgSplit(0)), xline))

                            ' Values of 36 characters or more are cut to the first 35. Example: a
                            ' 40-character reference keeps characters 1 to 35.
                            If Len(varmsgSplit(1)) < 36 Then
                                sqlrowDataRow(xqflrff) = varmsgSplit(1)
                            Else
                                sqlrowDataRow(xqflrff) = varmsgSplit(1).ToString.Substring(0, 35)
                            End If

                        Case "FTX"  ''''''Reason for service etc
                            Dim xnadFTX As String
                            xnadFTX = CStr(EDIData1(1))
                            xnadBT = CStr(EDIFunctions.GetQuailifiedField(xnadFTX, xline))
                            sqlrowDataRow(xnadBT) = EDIData1(4)

                        Case "PAT" '''condition field adjustment - check for secondary diagnosis code
                            Dim xnadPAT As String
                            xnadPAT = CStr(EDIData1(1))
                            Dim xqfl As String = CStr(EDIFunctions.GetQuailifiedField(xnadPAT, xline))
                            sqlrowDataRow(xqfl) = EDIData1(7)

                        Case "TAX" ''''Check for secondary diagnosis code - if not here it is in the PAT field
                            Dim xnadTAX As String
                            xnadTAX = CStr(EDIData1(1))
                            Dim xqflTAX As String = CStr(EDIFunctions.GetQuailifiedField(xnadTAX, xline))
                            Dim varmsgSplit As Object = EDIData1(7).split(":")

                            sqlrowDataRow(xqflTAX) = varmsgSplit(4)

                        Case Else

                    End Select
                Catch ex As Exception

                End Try

            End If
            ' Holds the trimmed tag, which the DTM case checks on the next segment.
            PrevLine = xline
        Next
        ' When the loop runs to the end, inti is DirList.Length, so xPlaceHolder becomes Length -
        ' 1. That ends the main While loop, and no header row is saved on this path.
        xPlaceHolder = inti - 1

    End Sub 'Writes group 1 data into Claim Log table


End Class
