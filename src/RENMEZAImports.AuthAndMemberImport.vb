' Loads two kinds of import file into the claims database. PostAuth takes an already-parsed
' authorisation DataSet. For each authorisation it writes one tblAuthority row and related
' tblAuthAdd rows, and it mails any rows it could not match. NewAddMember handles each zipped
' member file in the import folder in turn. It unzips the file and clears tmpMemberList, then has
' ImportMemberFile bulk-copy the extracted text into that table, fills in fund numbers, and runs
' the member check steps while xMemberLoadContinue stays True. It then backs up the zip and
' deletes it. Entries added to xDic along the way become the body of an optional report mail.
Imports System.Data.SqlClient
Imports System.IO
Imports renleFen.EDIFunctions
Imports ITooth_Reports.iTooth.App.Reports
Imports FTPChecker
Partial Public Class RENMEZAImports


#Region " OrthoScan Load "


    ''' <summary>
    ''' Loads each authorisation row into tblAuthority, and its supplier and benefit rows into
    ''' tblAuthAdd. An existing authority with the same member, dependant and auth number is deleted
    ''' once its replacement is written, so reloading a file replaces it rather than duplicating it.
    ''' Rows whose member or dependant cannot be found are listed in one error mail sent after the
    ''' loop.
    ''' </summary>
    Public Shared Sub PostAuth(ByVal ds As DataSet, ByVal xFile As String)

        ' An empty DataSet is ignored. Otherwise the Authorisation, Suppliers-Details,
        ' Benefit-Details, Diagnoses, Supplier, ICD-Code, Procedures and Benefit tables are all
        ' read by name below and must exist.
        If ds.Tables.Count = 0 Then
            Exit Sub
        End If

        Dim x, xError As Integer
        Dim strMsg As String = Nothing
        Dim strSQL As String
        Dim strBSQL As String
        Dim xAuthNo As String
        Dim xCPTCode, xMem, xDep, xType, xStatus, xStart, xEnd As String
        Dim xDupSearch As String
        Dim xAuthID As Integer
        Dim xSearchString, xFindSearch As String
        Dim xObject As Object
        Dim xDiagnosesID As Integer
        Dim xSupplierDetailsID As Integer
        Dim xBenefitDetailsID As Integer
        Dim xSup As DataTable
        Dim xCICSI As String
        Dim xTotal As Integer
        Dim xBenefit As DataTable
        Dim xIcd As DataTable
        Dim xSProcedures As DataTable
        Dim foundRows() As DataRow
        Dim copyDataSet As DataSet
        Dim xRow As DataRow
        Dim xOptions As String
        Dim strPriICD As String
        Dim btnType, xCodType As String
        Dim imRow As Integer
        Dim xRef As Integer
        Dim xBenHol As Decimal
        Dim xCols As Integer


        For x = 0 To ds.Tables("Authorisation").Rows.Count - 1
            strBSQL = String.Empty
            ' -1 is the "no details row" marker. A later filter such as "[Suppliers-Details_id] =
            ' -1" then matches nothing, so that authorisation gets no supplier, ICD or benefit
            ' rows.
            xSupplierDetailsID = -1
            xBenefitDetailsID = -1
            xDiagnosesID = -1
            Dim strBenSQL As String = String.Empty
            xAuthNo = ds.Tables("Authorisation").Rows(x)("Auth-Number")
            xMem = ds.Tables("Authorisation").Rows(x)("Member-Number")
            xDep = ds.Tables("Authorisation").Rows(x)("Dependent-Number")
            xType = ds.Tables("Authorisation").Rows(x)("Type")
            xStatus = ds.Tables("Authorisation").Rows(x)("Status")
            xStart = ds.Tables("Authorisation").Rows(x)("Start-Date").ToString
            xEnd = ds.Tables("Authorisation").Rows(x)("End-Date").ToString
            xAuthID = ds.Tables("Authorisation").Rows(x)("Authorisation_ID")

            Dim xMemSearch, xDepSearch As Integer
            ' The first lookup finds the member by number alone. Its pipe-separated result
            ' supplies the member id at index 1. The second lookup narrows to the dependant and
            ' supplies the dependant id at index 2.
            xSearchString = bdQuickFind(My.Settings.conClaims, _
                                        "tMemNumber", _
                                        xMem, _
                                        "lstMemberDependant", _
                                        String.Empty, _
                                        String.Empty, _
                                        "MemberSchemeID", _
                                        Nothing)

            If Not String.IsNullOrEmpty(xSearchString) Then
                xObject = xSearchString.Split("|")
                xMemSearch = xObject(1)
                xSearchString = bdQuickFind(My.Settings.conClaims, _
                                            "tMemNumber", _
                                            xMem, _
                                            "lstMemberDependant", _
                                            "nDepID", _
                                            xDep, _
                                            "MemberDetailsID", _
                                            Nothing)
            Else
                xError += 1
            End If

            ' This is empty either when the member was not found or when the member was found but
            ' the dependant lookup returned nothing. In both cases the row is only reported, using
            ' its zero-based position in the Authorisation table.
            If String.IsNullOrEmpty(xSearchString) Then
                strMsg = strMsg & "Could not load Record No " & x & _
                                                           " from your file name " & xFile & vbCrLf
            Else
                xObject = xSearchString.Split("|")
                xDepSearch = xObject(2)

                'Remove any Authorisation already loaded
                xDupSearch = "Select id from tblAuthority where FK_MemberID = " & xMemSearch & " and FK_DependantID = " & xDepSearch & " and tAuthNo = @AuthNo"
                ' The old authority rows are only marked deleted here. The SqlCommandBuilder's
                ' generated DELETE runs later through xDupda.Update, after the new authority and
                ' its add rows are written. If an insert throws, the old authority therefore stays
                ' in place.
                Dim xdupDs As New DataSet
                Dim xDupda As SqlDataAdapter = New SqlDataAdapter(xDupSearch, My.Settings.conClaims)
                xDupda.SelectCommand.Parameters.AddWithValue("@AuthNo", xAuthNo)
                Dim xDupcb As SqlCommandBuilder = New SqlCommandBuilder(xDupda)
                xDupda.Fill(xdupDs, "Duplicate")
                If xdupDs.Tables("Duplicate").Rows.Count > 0 Then
                    For Each xRow In xdupDs.Tables("Duplicate").Rows
                        xRow.Delete()
                    Next

                End If


                ' Rows.Find searches each table's primary key for the authorisation's
                ' Authorisation_ID. These tables must have a primary key set, because Find throws
                ' when no key is defined.
                xRow = ds.Tables("Suppliers-Details").Rows.Find(xAuthID)
                If xRow IsNot Nothing Then
                    xSupplierDetailsID = xRow("Suppliers-Details_ID")
                End If

                xRow = ds.Tables("Benefit-Details").Rows.Find(xAuthID)
                If xRow IsNot Nothing Then
                    xBenefitDetailsID = xRow("Benefit-Details_ID")
                End If

                xRow = ds.Tables("Diagnoses").Rows.Find(xAuthID)
                If xRow IsNot Nothing Then
                    xDiagnosesID = xRow("Diagnoses_ID")
                End If

                xFindSearch = "[Suppliers-Details_id] = " & xSupplierDetailsID
                ' Clone copies only the schema, so each table in copyDataSet starts empty. It then
                ' holds only the rows imported for this one authorisation. For example, two
                ' Supplier rows with the matching Suppliers-Details_id give xTotal = 2.
                copyDataSet = ds.Clone()
                foundRows = ds.Tables("Supplier").Select(xFindSearch)
                xSup = copyDataSet.Tables("Supplier")
                For Each Drow In foundRows
                    copyDataSet.Tables("Supplier").ImportRow(Drow)
                Next
                xTotal = copyDataSet.Tables("Supplier").Rows.Count


                xFindSearch = "Diagnoses_ID = " & xDiagnosesID
                foundRows = ds.Tables("ICD-Code").Select(xFindSearch)
                xIcd = copyDataSet.Tables("ICD-Code")
                For Each Drow In foundRows
                    copyDataSet.Tables("ICD-Code").ImportRow(Drow)
                Next

                xFindSearch = "Authorisation_ID = " & xAuthID
                foundRows = ds.Tables("Procedures").Select(xFindSearch)
                xSProcedures = copyDataSet.Tables("Procedures")
                For Each Drow In foundRows
                    copyDataSet.Tables("Procedures").ImportRow(Drow)
                Next

                xFindSearch = "[Benefit-Details_ID] = " & xBenefitDetailsID
                foundRows = ds.Tables("Benefit").Select(xFindSearch)
                xBenefit = copyDataSet.Tables("Benefit")
                For Each Drow In foundRows
                    copyDataSet.Tables("Benefit").ImportRow(Drow)
                Next


                Dim xAuthCmd As New SqlCommand()
                Dim xAddCmd As New SqlCommand()
                Dim xBenCmd As New SqlCommand()

                'Create SQL for Authority table
                strSQL = "Insert into tblAuthority Values(" & _
                            xMemSearch & _
                            "," & xDepSearch & _
                            ",@AuthNo,"
                xAuthCmd.Parameters.AddWithValue("@AuthNo", xAuthNo)
                Dim xPri, xSec, xTypeSup As String

                xPri = String.Empty
                xSec = String.Empty
                xTypeSup = String.Empty

                ' Each supplier gets its own numbered parameters (@SupPractice0, @SupPractice1,
                ' ...), so every insert fits in one batched command. 'GetID' is a placeholder that
                ' is replaced with the new authority id once that row exists.
                For ImRow = 0 To xTotal - 1

                    strBSQL = strBSQL & "Insert into tblAuthAdd Values('GetID','Sup'," & _
                              "@SupPractice" & ImRow & "," & _
                              "@SupPartner" & ImRow & "," & _
                              "@SupRole" & ImRow & "," & _
                              "0,0,0,0" & "); "
                    xAddCmd.Parameters.AddWithValue("@SupPractice" & ImRow, copyDataSet.Tables("supplier").Rows(ImRow)("Practice"))
                    xAddCmd.Parameters.AddWithValue("@SupPartner" & ImRow, copyDataSet.Tables("supplier").Rows(ImRow)("Partner"))
                    xAddCmd.Parameters.AddWithValue("@SupRole" & ImRow, copyDataSet.Tables("supplier").Rows(ImRow)("Role"))

                    xTypeSup = copyDataSet.Tables("supplier").Rows(ImRow)("Role")

                    ' Role A supplies the primary practice and role R the secondary one. If
                    ' several rows share a role, the last one read wins. With no such row, an
                    ' empty string is stored.
                    If xTypeSup = "A" Then
                        xPri = copyDataSet.Tables("supplier").Rows(ImRow)("Practice")
                    End If

                    If xTypeSup = "R" Then
                        xSec = copyDataSet.Tables("supplier").Rows(ImRow)("Practice")
                    End If
                Next

                strSQL = strSQL & "@SupPri,@SupSec"
                xAuthCmd.Parameters.AddWithValue("@SupPri", xPri)
                xAuthCmd.Parameters.AddWithValue("@SupSec", xSec)

                'Create Icd code SQL
                xPri = "None"
                xSec = "None"
                btnType = "None"
                strPriICD = String.Empty
                ImRow = 0
                ' A type P row sets the primary ICD code, and the last P wins. The first S becomes
                ' the secondary code, and further S codes are comma-joined into the "other" value.
                ' For example, S rows J45, R05 and R06 give secondary J45 and other "R05,R06". Any
                ' value not found stays "None".
                For ImRow = 0 To copyDataSet.Tables("ICD-Code").Rows.Count - 1
                    strPriICD = copyDataSet.Tables("ICD-Code").Rows(ImRow)("Type")

                    If strPriICD = "P" Then
                        xPri = copyDataSet.Tables("ICD-Code").Rows(ImRow)("ICD-Code_text")
                    End If
                    If strPriICD = "S" And xSec = "None" Then
                        xSec = copyDataSet.Tables("ICD-Code").Rows(ImRow)("ICD-Code_text")
                    ElseIf strPriICD = "S" Then

                        If btnType = "None" Then
                            btnType = copyDataSet.Tables("ICD-Code").Rows(ImRow)("ICD-Code_text")
                        Else
                            btnType = btnType & "," & copyDataSet.Tables("ICD-Code").Rows(ImRow)("ICD-Code_text")
                        End If
                    End If
                Next

                strSQL = strSQL & ",@IcdPri,@IcdSec,@IcdOther"
                xAuthCmd.Parameters.AddWithValue("@IcdPri", xPri)
                xAuthCmd.Parameters.AddWithValue("@IcdSec", xSec)
                xAuthCmd.Parameters.AddWithValue("@IcdOther", btnType)
                xCPTCode = String.Empty
                xCodType = String.Empty
                xOptions = String.Empty
                xCICSI = String.Empty
                ImRow = 0
                'Create Procedure codes

                xTotal = copyDataSet.Tables("Procedures").Rows.Count
                ' Procedure codes follow the same P/S split as the ICD codes. Unlike the ICD
                ' codes, unfound values stay empty strings rather than "None".
                For ImRow = 0 To xTotal - 1
                    xCICSI = copyDataSet.Tables("Procedures").Rows(ImRow)("Type")
                    If xCICSI = "P" Then
                        xCPTCode = copyDataSet.Tables("Procedures").Rows(ImRow)("CPT-Code")
                    End If
                    If xCICSI = "S" And String.IsNullOrEmpty(xCodType) Then
                        xCodType = copyDataSet.Tables("Procedures").Rows(ImRow)("CPT-Code")
                    ElseIf xCICSI = "S" And Not String.IsNullOrEmpty(xCodType) Then
                        If String.IsNullOrEmpty(xOptions) Then
                            xOptions = copyDataSet.Tables("Procedures").Rows(ImRow)("CPT-Code")
                        Else
                            xOptions = xOptions & "," & copyDataSet.Tables("Procedures").Rows(ImRow)("CPT-Code")
                        End If
                    End If
                Next
                strSQL = strSQL & ",@CptPri,@CptSec,@CptOther"
                xAuthCmd.Parameters.AddWithValue("@CptPri", xCPTCode)
                xAuthCmd.Parameters.AddWithValue("@CptSec", xCodType)
                xAuthCmd.Parameters.AddWithValue("@CptOther", xOptions)


                ' The literal zeros and empty strings fill tblAuthority columns that this import
                ' leaves unset. They keep the positional value list aligned with the table.
                strSQL = strSQL & ",'',@StartDate,@EndDate,'',@AuthType," & _
                                            0 & "," & 0 & "," & 0 & "," & 0 & "," & 0 & "," & 0 & "," & 0
                xAuthCmd.Parameters.AddWithValue("@StartDate", xStart)
                xAuthCmd.Parameters.AddWithValue("@EndDate", xEnd)
                xAuthCmd.Parameters.AddWithValue("@AuthType", xType)

                ' xBenHol totals Maximum-Cost across the benefit rows, for example 1500 + 250 =
                ' 1750. It is left at 0 when rows exist but the Benefit table has fewer than 4
                ' columns. With no benefit rows the loop does not run and the total is also 0.
                xRef = copyDataSet.Tables("Benefit").Rows.Count
                xCols = xBenefit.Columns.Count
                xBenHol = 0
                If xRef > 0 And (xBenefit.Columns.Count < 4) Then
                    xBenHol = 0
                Else
                    For ImRow = 0 To xRef - 1
                        xBenHol = xBenHol + copyDataSet.Tables("Benefit").Rows(ImRow)("Maximum-Cost")
                    Next
                End If


                ' Only a three-column benefit layout whose first column is Tariff-From produces
                ' Ben rows in tblAuthAdd, each carrying its tariff range. Any other layout shows a
                ' message box for each benefit row, which halts unattended runs until dismissed.
                For ImRow = 0 To xRef - 1
                    Select Case xCols
                        Case 3 And xBenefit.Columns(0).ColumnName.ToUpper = "TARIFF-FROM"
                            strBenSQL = strBenSQL & "Insert into tblAuthAdd Values('GetID','Ben'," & "0,0,0,0,0,@BenFrom" & ImRow & ",@BenTo" & ImRow & "); "
                            xBenCmd.Parameters.AddWithValue("@BenFrom" & ImRow, copyDataSet.Tables("Benefit").Rows(ImRow)("Tariff-From"))
                            xBenCmd.Parameters.AddWithValue("@BenTo" & ImRow, copyDataSet.Tables("Benefit").Rows(ImRow)("Tariff-To"))
                        Case 4
                            MsgBox("Unhandled Case")
                        Case Else
                            MsgBox("Unhandled Case")
                    End Select

                Next

                ' The trailing SELECT @@identity makes ExecuteScalar return the id of the row just
                ' inserted. That id then replaces every 'GetID' placeholder in the supplier and
                ' benefit batches.
                strSQL = strSQL & "," & 0 & "," & xBenHol & ",'No Notes',@Status," & 0 & ",@UserName,'" & Now() & "','" & My.Computer.Name & "',@FileName) Select @@identity as newRecID;"
                xAuthCmd.Parameters.AddWithValue("@Status", xStatus)
                xAuthCmd.Parameters.AddWithValue("@UserName", My.User.Name)
                xAuthCmd.Parameters.AddWithValue("@FileName", xFile)
                ' One connection is opened and closed around each of up to three commands. Each
                ' command reuses the parameters already added to its own SqlCommand object.
                Using mNewCon As SqlConnection = New SqlConnection(My.Settings.conClaims)
                    mNewCon.Open()
                    Dim cmdNew As SqlCommand = xAuthCmd
                    cmdNew.CommandText = strSQL
                    cmdNew.Connection = mNewCon
                    Dim newAuthorisationID As Integer = CInt(cmdNew.ExecuteScalar())
                    mNewCon.Close()
                    strBSQL = strBSQL.Replace("GetID", newAuthorisationID)
                    ' With no supplier rows strBSQL stays empty, and that command is skipped.
                    If Not String.IsNullOrEmpty(strBSQL) Then
                        mNewCon.Open()
                        cmdNew = xAddCmd
                        cmdNew.CommandText = strBSQL
                        cmdNew.Connection = mNewCon
                        cmdNew.ExecuteNonQuery()
                        mNewCon.Close()
                    End If

                    strBenSQL = strBenSQL.Replace("GetID", newAuthorisationID)
                    If Not String.IsNullOrEmpty(strBenSQL) Then
                        mNewCon.Open()
                        cmdNew = xBenCmd
                        cmdNew.CommandText = strBenSQL
                        cmdNew.Connection = mNewCon
                        cmdNew.ExecuteNonQuery()
                        mNewCon.Close()
                    End If
                End Using
                ' The table name is matched case-insensitively against the "Duplicate" table
                ' filled above. This pushes the pending deletions of the replaced authorities to
                ' the database.
                xDupda.Update(xdupDs, "duplicate")

                copyDataSet.Dispose()
            End If
        Next

        ' All unmatched rows from the whole file are reported together in one mail.
        If Not String.IsNullOrEmpty(strMsg) Then
            SendErrMail(strMsg, "Error Report - Ortho File Loading")
        End If

    End Sub


#End Region

#Region " RENMEZA - Momentum Import Member Loads "


    ''' <summary>
    ''' Reads a comma-separated member file into an untyped DataTable and bulk-copies it into
    ''' tmpMemberList. The file's first line decides how many columns the table has, and that line
    ''' is itself loaded as a data row.
    ''' </summary>
    Public Shared Sub ImportMemberFile(ByVal xFileName As String, Optional ByVal Auto As Boolean = False)

        Dim strLine As String
        Dim mRow As DataRow
        Dim xTable As DataTable
        Dim xArray() As String
        Dim xLine As String
        Dim xRowCount As Long = 0
        Dim strBS As System.Data.SqlClient.SqlBulkCopy
        Dim xNewCon As SqlConnection

        xNewCon = New SqlConnection()
        ' On one named machine the DevClaims connection string is used. Every other machine writes
        ' to conClaims.
        If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
            xNewCon.ConnectionString = My.Settings.DevClaims
        Else
            xNewCon.ConnectionString = My.Settings.conClaims
        End If

        Dim mStr As IO.StreamReader
        mStr = New IO.StreamReader(xFileName)
        Try
            strLine = mStr.ReadLine()

            xArray = strLine.Split(",")
            xTable = New DataTable
            For Each xLine In xArray
                xTable.Columns.Add(New DataColumn)
            Next

            ' Reading stops at end of file or at a line that is exactly "END"; the END line itself
            ' is not added. A line with more fields than the first line makes the ItemArray
            ' assignment throw.
            Do
                If strLine Is Nothing Then
                    Exit Do
                End If
                mRow = xTable.NewRow
                mRow.ItemArray = strLine.Split(",")

                ' Lines whose first field is empty are skipped. The tenth field is cleared when it
                ' is longer than one character and equal to the ninth, so that duplicated value is
                ' not loaded twice.
                If Not String.IsNullOrEmpty(mRow(0).ToString) Then
                    If mRow(9).length > 1 Then
                        If mRow(9) = mRow(8) Then
                            mRow(9) = String.Empty
                        End If
                    End If

                    xTable.Rows.Add(mRow)
                End If

                xRowCount = (xRowCount) + 1
                strLine = mStr.ReadLine()

            Loop Until strLine = "END"

            ' The columns are unnamed, so SqlBulkCopy maps them to tmpMemberList by position.
            ' TableLock and a batch size equal to the row count send the whole file in a single
            ' locked batch.
            strBS = New SqlClient.SqlBulkCopy(xNewCon, Data.SqlClient.SqlBulkCopyOptions.TableLock, Nothing)
            strBS.DestinationTableName = "tmpMemberList"

            strBS.BatchSize = xTable.Rows.Count
            xNewCon.Open()
            strBS.WriteToServer(xTable)
        Finally
            xNewCon.Close()
            If strBS IsNot Nothing Then strBS.Close()
            If xTable IsNot Nothing Then xTable.Dispose()
            mStr.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Processes every zipped member file in the configured import folder. When Auto is True, files
    ''' are unzipped into the FTP save folder and a report mail may be sent at the end.
    ''' </summary>
    Public Shared Sub NewAddMember(Optional ByVal Auto As Boolean = False)

        GetLogonDetails("Mem")

        Dim xFileInfo As FileInfo
        Dim xFiles() As FileInfo

        Dim tstr As String = String.Empty
        Dim xir As DirectoryInfo
        Try
            xir = New DirectoryInfo(My.Settings.strRENMEZAImpDir)
            ' Only zip files whose names start with CON466B are picked up. If there are none, or
            ' listing the folder fails, the method returns before any database work.
            xFiles = xir.GetFiles("CON466B*.zip")
            If xFiles.Length = 0 Then
                Exit Sub
            End If
            Console.WriteLine("Files to load = " & xFiles.Length)

        Catch ex As Exception
            MsgBox("Error in getting the files to Unzip" & ex.Message.ToString)
        End Try

        If xFiles Is Nothing Then
            Exit Sub
        End If

        TestEmailVariable.xBody = String.Empty

        For Each xFileInfo In xFiles
            Dim MStr As String
            Dim xComm As SqlCommand
            Dim xNewCon As SqlConnection
            Try

                If Not Auto Then
                    UnzipFiles(xFileInfo.Name, My.Settings.strRENMEZAImpDir, My.Settings.strRENMEZAImpDir)
                Else
                    UnzipFiles(xFileInfo.Name, dsLogon.Tables("FTPDetails").Rows(0)("SaveFolder").ToString, dsLogon.Tables("FTPDetails").Rows(0)("SaveFolder").ToString)
                End If
                ' A failed unzip ends the whole run, not just this file, so any remaining zips
                ' wait for the next run.
                If Not IsUnzipped Then
                    Exit Sub
                End If

                tstr = xFileInfo.FullName
                ' The extracted data file's path is formed by replacing "zip" with "dat"
                ' throughout the full path. For example, C:\imp\CON466B_A.zip becomes
                ' C:\imp\CON466B_A.dat.
                tstr = tstr.Replace("zip", "dat")
            Catch ex As Ionic.Zip.ZipException
                MsgBox("Could not unzip file " & tstr & _
                                  " because " & ex.Message)
                Continue For
            End Try

            'Load tmpMemberList
            MStr = "Delete from tmpMemberList"
            xNewCon = New SqlClient.SqlConnection
            If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
                xNewCon.ConnectionString = My.Settings.DevClaims
            Else
                xNewCon.ConnectionString = My.Settings.conClaims
            End If

            xComm = New SqlClient.SqlCommand(MStr, xNewCon)
            xNewCon.Open()
            xComm.ExecuteNonQuery()
            xNewCon.Close()

            ImportMemberFile(tstr, False)
            ' Each member's fund number is set to the id of the scheme whose tOption equals its
            ' Policy. Because of the left join, members with no matching scheme get NULL.
            MStr = "UPDATE tmpMemberList SET tmpMemberList.[Fund Number] = tblSchemeTable.id, tmpMemberList.FundNumber= tblSchemeTable.id FROM tmpMemberList Left Outer JOIN tblSchemeTable ON tmpMemberList.Policy = tblSchemeTable.tOption"
            xComm = New SqlClient.SqlCommand(MStr, xNewCon)
            xNewCon.Open()
            xComm.ExecuteNonQuery()
            xNewCon.Close()
            Dim xType As String

            ' The scheme type comes from markers in the zip file name. The checks run in order and
            ' a later match overrides an earlier one, so a name holding both of the last two
            ' markers gets the last type.
            xType = "Momentum"

            If xFileInfo.Name.Contains("TOPMED") Then
                xType = "Topmed"
            End If
            If xFileInfo.Name.Contains("INGACC") Then
                xType = "MomAdd"
            End If
            If xFileInfo.Name.Contains("MOMENTUM") Then
                xType = "Momentum"
            End If

            If xFileInfo.Name.Contains("HEALTH4ME") Then
                xType = "HEALTH4ME"
            End If

            ' This entry starts the file's section in xDic, which is turned into the report mail
            ' after the loop.
            xDic.Add("FileName|" & tstr)
            RemoveLeftMembers(tstr, xType, Auto)

            ' Each step runs only while xMemberLoadContinue is still True. Once it turns False,
            ' the remaining checks for this file are skipped, but the file is still backed up and
            ' deleted below.
            If xMemberLoadContinue = True Then
                Check5MemSchemeAdd(tstr, xType, Auto)
            End If
            If xMemberLoadContinue = True Then
                Check5MemSchemeNameChanges(xType, tstr, Auto)
            End If
            If xMemberLoadContinue = True Then
                Check5MemDetails(tstr, xType, Auto)
            End If
            If xMemberLoadContinue = True Then
                Check5DetNameChanges(xType, Auto)
            End If

            ' The zip is copied to the backup folder, overwriting any copy with the same name,
            ' before it and the extracted .dat file are deleted. This stops the next run from
            ' picking them up again.
            xFileInfo.CopyTo(dsLogon.Tables("FTPDetails").Rows(0)("BackupFolder").ToString & xFileInfo.Name, True)
            xFileInfo.Delete()
            If System.IO.File.Exists(tstr) Then
                System.IO.File.Delete(tstr)
            End If

        Next
        Dim xObj, xMsg2 As Object
        ' The report mail is sent only for automatic runs when the FTP settings have the Email
        ' flag set.
        If dsLogon.Tables("FTPDetails").Rows(0).Item("Email") = True And Auto = True Then
            Try
                TestEmailVariable.xBody = "The following file/s were imported and the member tables were updated as following : - " & vbNewLine & vbNewLine
                ' Each xDic entry is a label and value separated by '|'. A FileName entry gets a
                ' blank line before it, so each file's results appear as their own block.
                For Each xMsg2 In xDic
                    xObj = xMsg2.ToString.Split("|")
                    If xObj(0).ToString = "FileName" Then
                        TestEmailVariable.xBody = TestEmailVariable.xBody & vbNewLine
                    End If

                    TestEmailVariable.xBody = TestEmailVariable.xBody & xObj(0).ToString & " " & xObj(1).ToString & vbNewLine
                Next

                Dim xReturnParam As New ArrayList
                Try
                    xReturnParam = iToothSharedCode.Mailer.GetMailParameters(My.Settings.AppMailType, My.Settings.conSTR)

                Catch ex As Exception
                    Console.Write("Message sending problems " & ex.Message.ToString)
                    Throw ex
                End Try
                TestEmailVariable.xBody = TestEmailVariable.xBody & vbNewLine & "Regards" & vbNewLine & "Fenritro EDI Team"
                ' Elements 0, 2 and 3 of the mail parameters are passed as the first three
                ' arguments of SendAuthMail. The recipients come from the FTP settings row.
                iToothSharedCode.Mailer.SendAuthMail(xReturnParam(0).ToString, _
                                                     xReturnParam(2).ToString, _
                                                     xReturnParam(3).ToString, _
                                                     dsLogon.Tables("FTPDetails").Rows(0).Item("emailTo").ToString, _
                                                     dsLogon.Tables("FTPDetails").Rows(0).Item("emailFrom").ToString, _
                                                     dsLogon.Tables("FTPDetails").Rows(0).Item("emailCC").ToString, _
                                                     "edi-team@company.example", _
                                                     "Member Import Report", _
                                                     "", _
                                                     "")
            Catch ex As Exception
                ' The import has already finished at this point, so a mail failure is only shown
                ' and nothing is rolled back.
                MsgBox("Update done but error in sending the confirmation member mail due to " & vbNewLine & ex.Message)
            End Try
        End If

    End Sub

#End Region

End Class
