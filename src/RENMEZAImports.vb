' Brings member scheme headers and dependant detail rows in the claims database into line with a
' staging table of imported member records, and processes zipped XML archives from an import
' folder. ReadMembershipFile checks each current main member against its open header. It adds
' missing headers through AddMemScheme, or retires and re-creates a header whose details changed,
' and then hands over to ReadMembershipDetails. ReadMembershipDetails compares every remaining
' dependant with its active detail row. It inserts missing ones through ImportDependants and
' updates changed ones in place. ReadOrthoFiles unzips each matching archive, loads the XML into a
' DataSet for PostOrtho, then archives and removes the files; progress is shown on Form1 controls
' throughout.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Math
Imports renleFen.EDIFunctions
Imports RunClinicalRuleValidation
Imports System.Data
Partial Public Class RENMEZAImports
    Private Const q As String = "'"


    Shared xMemberLoadContinue = True
    Public Shared dsLogon As New DataSet
    Public Shared xDic As New ArrayList
    ''' <summary>
    ''' Read by ReadOrthoFiles straight after each UnzipFiles call. When it is False, that archive
    ''' is skipped and is neither archived nor deleted.
    ''' </summary>
    Public Shared IsUnzipped As Boolean = True
    ''' <summary>
    ''' Works through staging main-member rows one at a time. A member with no open header (tStatus
    ''' null) gets one from AddMemScheme. A member whose policy or name key differs has its header
    ''' marked 'Del' and its active dependants marked 'Delete', and is then re-added in full.
    ''' </summary>
    Public Shared Sub ReadMembershipFile()
        Dim strMemDtlSQL As String = ""
        Dim strMemSQL As String = ""
        Dim xMemHdrUpdate As String = String.Empty
        Dim xDepUpdStr As String = String.Empty

        Dim dsMain As New DataSet
        Dim dsInner As New DataSet
        Dim daMembers As SqlDataAdapter = New SqlDataAdapter("Select Policy, [Membership Number], [Dependant Number], [Dependant Surname], [Dependant First Name], [Dependant Initials] From impAlvoroMembers Where [Status] = 'Current' and [Dependant Type] = 'H' Order By [Membership Number]", My.Settings.conClaims)
        daMembers.Fill(dsMain, "RawMem")
        Dim cbMembers As SqlCommandBuilder = New SqlCommandBuilder(daMembers)
        Dim i As Integer
        Dim iCount As Integer
        iCount = dsMain.Tables("RawMem").Rows.Count
        Form1.From1_ProgBar.Minimum = 0
        ' Maximum is the row count plus one, so the final increment (value = iCount) stays in
        ' range; with zero rows the loop never runs.
        Form1.From1_ProgBar.Maximum = (iCount + 1)
        Form1.From1_ProgBar.Value = 0
        Form1.Form1_ProbarLbl1.Text = "Checking Main members ...."
        Form1.Form1_ProbarLbl1.Refresh()

        For i = 0 To (iCount - 1)
            ' Fills the shared "MemScheme" table, which is cleared at the end of each pass so that
            ' Rows(0) always belongs to the current member.
            Dim daMemScheme As SqlDataAdapter = New SqlDataAdapter("Select * From  tblMemScheme Where tMemNumber = @MemNumber and tStatus is null", My.Settings.conClaims)
            daMemScheme.SelectCommand.Parameters.AddWithValue("@MemNumber", dsMain.Tables("RawMem").Rows(i).Item("Membership Number"))
            daMemScheme.Fill(dsMain, "MemScheme")
            Dim rcount As Integer
            rcount = dsMain.Tables("MemScheme").Rows.Count
            Dim cbMemScheme As SqlCommandBuilder = New SqlCommandBuilder(daMemScheme)
            Dim xNum As String = String.Empty
            Dim xSchemeID As Integer
            ' With no open header, xNum stays empty and the IsNullOrEmpty test below routes the
            ' member to AddMemScheme.
            If rcount > 0 Then
                xNum = dsMain.Tables("MemScheme").Rows(0).Item("tMemNumber")
                xSchemeID = dsMain.Tables("MemScheme").Rows(0).Item("FK_SchemeID")
            End If
            If String.IsNullOrEmpty(xNum) Then
                Call AddMemScheme(dsMain.Tables("RawMem").Rows(i).Item("Membership Number"))
            Else
                ' Staging-side key: policy, membership number, surname, first name and initials
                ' joined with no separator.
                strMemSQL = dsMain.Tables("RawMem").Rows(i).Item("Policy") & dsMain.Tables("RawMem").Rows(i).Item("Membership Number") & dsMain.Tables("RawMem").Rows(i).Item("Dependant Surname") & dsMain.Tables("RawMem").Rows(i).Item("Dependant First Name") & dsMain.Tables("RawMem").Rows(i).Item("Dependant Initials")
                ' Looks up the scheme row by id. Index 1 of the pipe-split result supplies the
                ' policy part of the database-side key, so the two keys line up field by field.
                Dim xString As String = bdQuickFind(My.Settings.conClaims, "id", xSchemeID, "tblSchemetable", "", "", "tOption", Nothing)
                Dim xArray() As Object = xString.Split("|")
                strMemDtlSQL = xArray(1) & xNum & dsMain.Tables("MemScheme").Rows(0).Item("tMM_Surname") & dsMain.Tables("MemScheme").Rows(0).Item("tMM_Name") & dsMain.Tables("MemScheme").Rows(0).Item("tMM_Initials")
                ' Only the database side is upper-cased, so the keys match only when the staging
                ' values are already upper case. Spaces are compared as they stand here.
                strMemDtlSQL = strMemDtlSQL.ToUpper
                ' Any difference leads to retire-and-recreate rather than an in-place update of
                ' the header.
                If strMemDtlSQL <> strMemSQL Then
                    xMemHdrUpdate = "Update tblMemScheme Set tStatus = 'Del' Where tMemNumber = @MemNumber AND tStatus Is Null"
                    Dim xMemID As Integer
                    xMemID = dsMain.Tables("MemScheme").Rows(0).Item("id")
                    ' The header id is an integer, so it is concatenated into the SQL. Only
                    ' dependants still 'Active' under that header are marked.
                    xDepUpdStr = "Update tblMemDetails Set tSchemeStatus = 'Delete' Where FK_MemberID = " & xMemID & " AND tSchemeStatus = 'Active'"
                    Dim daMemUpd As SqlDataAdapter = New SqlDataAdapter(xMemHdrUpdate, My.Settings.conClaims)
                    daMemUpd.SelectCommand.Parameters.AddWithValue("@MemNumber", dsMain.Tables("RawMem").Rows(i).Item("Membership Number"))
                    ' Fill is used only to execute the UPDATE; it returns no rows, so "UpdateMem"
                    ' stays empty.
                    daMemUpd.Fill(dsMain, "UpdateMem")
                    Dim cbMemUpd As SqlCommandBuilder = New SqlCommandBuilder(daMemUpd)
                    daMemUpd = New SqlDataAdapter(xDepUpdStr, My.Settings.conClaims)
                    daMemUpd.Fill(dsMain, "UpdateMemDtls")

                    ' AddMemScheme re-reads the staging rows for this member and inserts a new
                    ' header plus all of its dependants.
                    Call AddMemScheme(dsMain.Tables("RawMem").Rows(i).Item("Membership Number"))
                End If
            End If

            dsMain.Tables("MemScheme").Clear()
            Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
        Next
        Form1.Form1_ProbarLbl2.Text = "Done"
        Form1.Form1_ProbarLbl2.Refresh()
        ' The dependant pass runs after the header pass, so its GetMemberID lookups see the
        ' headers as they stand after the inserts and retirements above.
        Call ReadMembershipDetails()

    End Sub
    ''' <summary>
    ''' Covers staging rows that are not main members and whose status is not 'Delete'. Each is
    ''' matched by member id and dependant number against an active tblMemDetails row, then inserted
    ''' or updated.
    ''' </summary>
    Public Shared Sub ReadMembershipDetails()
        Dim strMemDtlSQL As String = ""
        Dim strMemSQL As String = ""
        Dim xMemHdrUpdate As String = String.Empty
        Dim xDepUpdStr As String = String.Empty
        Dim xTitle As Integer
        Dim xStatus As String = String.Empty

        Dim dsMain As New DataSet
        Dim dsInner As New DataSet
        Dim daMembers As SqlDataAdapter = New SqlDataAdapter("Select Policy, [Membership Number], [Dependant Number], [Dependant Off Date], [Dependant Surname], [Dependant First Name], [Dependant Initials], status From impAlvoroMembers Where [Status] <> 'Delete' and [Dependant Type] <> 'H' Order By [Membership Number]", My.Settings.conClaims)
        daMembers.Fill(dsMain, "RawMem")
        Dim cbMembers As SqlCommandBuilder = New SqlCommandBuilder(daMembers)
        Dim i As Integer
        Dim iCount As Integer
        iCount = dsMain.Tables("RawMem").Rows.Count

        Form1.From1_ProgBar.Minimum = 0
        Form1.From1_ProgBar.Maximum = (iCount + 1)
        Form1.From1_ProgBar.Value = 0

        Form1.Form1_ProbarLbl1.Text = "Checking Dependants for changes ...."
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Text = "...."
        Form1.Form1_ProbarLbl2.Refresh()
        Dim xStr As String
        Dim xDepNo As Integer
        Dim xID As Integer
        For i = 0 To (iCount - 1)
            xStr = dsMain.Tables("RawMem").Rows(i).Item("Membership Number")
            xID = GetMemberID(xStr)
            xDepNo = dsMain.Tables("RawMem").Rows(i).Item("Dependant Number")
            ' Only 'Active' detail rows are considered, so a dependant whose row was marked Left
            ' or Delete counts as missing and is imported again.
            Dim daMemDtls As SqlDataAdapter = New SqlDataAdapter("Select * From  tblMemDetails Where FK_MemberID = " & xID & " and nDepID = " & xDepNo & " and tSchemeStatus = 'Active' Order by nDepID", My.Settings.conClaims)
            daMemDtls.Fill(dsMain, "MemDtls")
            Dim cbMemDtls As SqlCommandBuilder = New SqlCommandBuilder(daMemDtls)
            ' When nothing is found, only this dependant is imported, and the key is cleared so
            ' that the comparison block below is skipped.
            If dsMain.Tables("MemDtls").Rows.Count = 0 Then
                Call ImportDependants(xID, xStr, xDepNo)
                strMemDtlSQL = String.Empty
            Else
                ' The database key ends with tSchemeStatus, which the query restricts to 'Active',
                ' so after ToUpper it always ends in ACTIVE.
                strMemDtlSQL = dsMain.Tables("MemDtls").Rows(0).Item("tSurname") & dsMain.Tables("MemDtls").Rows(0).Item("tNames") & dsMain.Tables("MemDtls").Rows(0).Item("tInitials") & dsMain.Tables("MemDtls").Rows(0).Item("tSchemeStatus")
            End If
            If String.IsNullOrEmpty(strMemDtlSQL) = False Then

                ' Any exception while building the staging key or reading Status is swallowed. The
                ' comparison then goes ahead with whatever strMemSQL and xStatus already hold.
                Try
                    strMemSQL = dsMain.Tables("RawMem").Rows(i).Item("Dependant Surname") & dsMain.Tables("RawMem").Rows(i).Item("Dependant First Name") & dsMain.Tables("RawMem").Rows(i).Item("Dependant Initials")
                    xStatus = dsMain.Tables("RawMem").Rows(i).Item("Status")
                    ' The status suffix mirrors the database key. "CURRENT" adds ACTIVE, "LEFT
                    ' SCHEME" adds LEFT, and any other status adds nothing, so it can never match
                    ' and always triggers an update carrying the raw status text.
                    Select Case xStatus
                        Case "LEFT SCHEME"
                            strMemSQL = strMemSQL & "LEFT"
                            xStatus = "Left"
                        Case "CURRENT"
                            strMemSQL = strMemSQL & "ACTIVE"
                            xStatus = "Active"
                    End Select
                Catch ex As Exception

                End Try
                ' Spaces are removed on both sides. For example, staging "VAN DER
                ' MERWE","ANNA","A","CURRENT" gives "VANDERMERWEANNAAACTIVE", and database "van
                ' der Merwe","Anna","A","Active" upper-cases to the same string, so no update is
                ' made.
                strMemSQL = strMemSQL.Replace(" ", "")
                strMemDtlSQL = strMemDtlSQL.Replace(" ", "")
                strMemDtlSQL = strMemDtlSQL.ToUpper
                If strMemDtlSQL <> strMemSQL Then
                    ' StrConv with 3 is proper case. Apostrophes are then turned into spaces in
                    ' all three name parts before they are written.
                    Dim xStr1 As String = StrConv(dsMain.Tables("RawMem").Rows(i).Item("Dependant Surname"), 3)
                    Dim xStr2 As String = StrConv(dsMain.Tables("RawMem").Rows(i).Item("Dependant First Name"), 3)
                    Dim xStr3 As String = dsMain.Tables("RawMem").Rows(i).Item("Dependant Initials")
                    xStr1 = xStr1.Replace("'", " ")
                    xStr2 = xStr2.Replace("'", " ")
                    xStr3 = xStr3.Replace("'", " ")
                    ' The names are passed as parameters, and the integer ids are concatenated.
                    ' Only the active row for this member and dependant number is changed.
                    xDepUpdStr = "Update tblMemDetails Set tSurname = @Surname, tNames = @Names, tinitials = @Initials ,tSchemeStatus = @Status, dSchemeExit = @OffDate Where FK_MemberID = " & xID & " and nDepID = " & xDepNo & " And tSchemeStatus = 'Active'"

                    Dim daMemUpd As SqlDataAdapter = New SqlDataAdapter(xDepUpdStr, My.Settings.conClaims)
                    daMemUpd.SelectCommand.Parameters.AddWithValue("@Surname", xStr1)
                    daMemUpd.SelectCommand.Parameters.AddWithValue("@Names", xStr2)
                    daMemUpd.SelectCommand.Parameters.AddWithValue("@Initials", xStr3)
                    daMemUpd.SelectCommand.Parameters.AddWithValue("@Status", xStatus)
                    ' Appending "" turns a DBNull off date into an empty string before it is
                    ' passed as a parameter.
                    daMemUpd.SelectCommand.Parameters.AddWithValue("@OffDate", dsMain.Tables("RawMem").Rows(i).Item("Dependant Off Date") & "")
                    ' As above, Fill simply executes the UPDATE statement.
                    daMemUpd.Fill(dsMain, "UpdateMem")
                    Dim cbMemUpd As SqlCommandBuilder = New SqlCommandBuilder(daMemUpd)
                End If
            End If
            ' Clearing "MemDtls" keeps Rows(0) tied to the next dependant's lookup.
            dsMain.Tables("MemDtls").Clear()
            Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
        Next
        Form1.Form1_ProbarLbl2.Text = "Done"
        Form1.Form1_ProbarLbl2.Refresh()
     
    End Sub
    ''' <summary>
    ''' Reads the current main-member staging rows for one membership number and inserts each
    ''' through procInsertMemberHeader. The new id comes back in an output parameter and is used to
    ''' import all of that member's dependants.
    ''' </summary>
    Public Shared Sub AddMemScheme(ByVal xMember As String)
        Dim dsMemscheme As New DataSet
        Dim dsMMS As New DataSet
        Dim daMembers As SqlDataAdapter = New SqlDataAdapter("Select Policy, [Membership Number], [Dependant Number], [Dependant Surname], [Dependant First Name], [Dependant Initials] From impAlvoroMembers Where [Status] = 'Current' and [Membership Number] = @MemNumber and [Dependant Type] = 'H' Order By [Membership Number]", My.Settings.conClaims)
        ' A Nothing membership number is sent as an empty string, so the query matches no rows
        ' instead of failing on the parameter.
        daMembers.SelectCommand.Parameters.AddWithValue("@MemNumber", If(xMember, String.Empty))
        daMembers.Fill(dsMemscheme, "RawMem")
        Dim cbMembers As SqlCommandBuilder = New SqlCommandBuilder(daMembers)
        Dim rcount As Integer
        rcount = dsMemscheme.Tables("RawMem").Rows.Count
        Dim xFunder As String
        Dim xPolicy() As Object

        'Update Member Scheme Table

        Dim daxMemScheme As SqlDataAdapter = New SqlDataAdapter("Select Top(1) * From  tblMemScheme", My.Settings.conClaims)
        daxMemScheme.Fill(dsMemscheme, "MemScheme")
        dsMemscheme.Tables("MemScheme").Clear()
        Dim cbMemscheme1 As SqlCommandBuilder = New SqlCommandBuilder(daxMemScheme)
        Dim conMMS As SqlConnection = New SqlConnection(My.Settings.conClaims)
        ' Selecting TOP(1) only gives the DataTable the column schema. The row is cleared next, so
        ' Update sees only the new rows added in the loop.
        Dim daMMS As SqlDataAdapter = New SqlDataAdapter("Select Top(1) * From  tblMemScheme", conMMS)
        ' Each parameter is bound to a DataTable column by source-column name, so the values in
        ' newRow flow into the stored procedure.
        daMMS.InsertCommand = New SqlCommand("procInsertMemberHeader", conMMS)
        daMMS.InsertCommand.CommandType = CommandType.StoredProcedure
        daMMS.InsertCommand.Parameters.Add("@FK_SchemeID", SqlDbType.Int, 0, "FK_SchemeID")
        daMMS.InsertCommand.Parameters.Add("@tMemNumber", SqlDbType.NVarChar, 50, "tMemNumber")
        daMMS.InsertCommand.Parameters.Add("@tMM_Surname", SqlDbType.NVarChar, 50, "tMM_Surname")
        daMMS.InsertCommand.Parameters.Add("@tMM_Name", SqlDbType.NVarChar, 50, "tMM_Name")
        daMMS.InsertCommand.Parameters.Add("@tMM_Initials", SqlDbType.NVarChar, 50, "tMM_Initials")
        daMMS.InsertCommand.Parameters.Add("@tMM_Title", SqlDbType.NChar, 10, "tMM_Title")
        ' The output parameter receives the inserted header id, which is read right after each
        ' Update.
        Dim xID As SqlParameter = daMMS.InsertCommand.Parameters.Add("@ID", SqlDbType.Int, 0, "id")
        xID.Direction = ParameterDirection.Output
        conMMS.Open()
        Dim dsMMDS As New DataSet
        daMMS.Fill(dsMMDS, "tMemScheme")
        dsMMDS.Tables("tMemScheme").Clear()
        Dim xUpdFlag As Integer
        ' Progress throttle. k/100 rounds to an integer, so it first exceeds 99 at k = 9950 (99.5
        ' rounds to 100), which sets the bar to 100 and raises the flag to 200.
        xUpdFlag = 99
        Dim newID As Integer
        Dim newRow As DataRow
        Dim k As Integer
        Dim xPolicyNo As String
        Dim xPercent As Integer
        For k = 0 To (rcount - 1)
            newRow = dsMMDS.Tables("tMemScheme").NewRow
            xPolicyNo = dsMemscheme.Tables("RawMem").Rows(k).Item("Policy")
            ' Looks up the scheme by tOption equal to the staging policy. Index 1 of the
            ' pipe-split result becomes FK_SchemeID.
            xFunder = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tOption", xPolicyNo, "tblSchemeTable", "", "", "id", Nothing)
            xPolicy = xFunder.Split("|")
            newRow("FK_SchemeID") = xPolicy(1)
            newRow("tMemNumber") = dsMemscheme.Tables("RawMem").Rows(k).Item("Membership Number")
            newRow("tMM_Surname") = StrConv(dsMemscheme.Tables("RawMem").Rows(k).Item("Dependant Surname"), 3)
            newRow("tMM_Name") = StrConv(dsMemscheme.Tables("RawMem").Rows(k).Item("Dependant First Name"), 3)
            newRow("tMM_Initials") = dsMemscheme.Tables("RawMem").Rows(k).Item("Dependant Initials")
            newRow("tMM_Title") = String.Empty
            dsMMDS.Tables("tMemScheme").Rows.Add(newRow)
            ' If the insert fails, a message is shown and newID keeps its earlier value (0 on the
            ' first pass), and the dependant import below still runs with that id.
            Try
                ' Update inserts only rows in the Added state and accepts them afterwards, so rows
                ' from earlier passes are not inserted twice.
                daMMS.Update(dsMMDS, "tMemScheme")
                newID = xID.Value
            Catch exNP As Exception
                MsgBox("Claim Header Update Issue ---- " + exNP.Message)
            End Try
            'add Dependants
            Call ImportDependants(newID, dsMemscheme.Tables("RawMem").Rows(k).Item("Membership Number"))
            xPercent = (k / 100)
            If xPercent > xUpdFlag Then
                Form1.From1_ProgBar.Value = (k / 100)
                xUpdFlag = ((k / 100) + 100)
            End If
        Next
        Try
        Catch exNP As Exception
            MsgBox("Member Import Issue ---- " + exNP.Message)
        End Try
        daxMemScheme.Dispose()
        dsMemscheme.Dispose()
    End Sub
    ''' <summary>
    ''' Builds tblMemDetails rows from staging rows for one member and inserts them in one batch.
    ''' xDepNo left at its default of 99 imports every dependant of the member.
    ''' </summary>
    Public Shared Sub ImportDependants(ByVal xID As Integer, ByVal xMemNo As String, Optional ByVal xDepNo As Integer = 99)
        Dim dsRead As New DataSet
        Dim daMMS As SqlDataAdapter
        ' Because 99 means "all", a dependant numbered 99 cannot be selected on its own.
        If xDepNo <> 99 Then
            daMMS = New SqlDataAdapter("Select * From  impAlvoRoMembers Where [Membership Number] = @MemNumber AND [Dependant Number] = " & xDepNo, My.Settings.conClaims)
        Else
            daMMS = New SqlDataAdapter("Select * From  impAlvoRoMembers Where [Membership Number] = @MemNumber", My.Settings.conClaims)
        End If
        daMMS.SelectCommand.Parameters.AddWithValue("@MemNumber", If(xMemNo, String.Empty))

        daMMS.Fill(dsRead, "RawDep")
        Dim cbMMS As SqlCommandBuilder = New SqlCommandBuilder(daMMS)
        Dim i As Integer
        Dim k As String
        Dim xPos As Integer
        Dim xLen As Integer
        Dim xEnd As String
        Dim xGender As String
        Dim rcount As Integer
        rcount = dsRead.Tables("RawDep").Rows.Count
        ' The TOP(1) fill only supplies the schema; clearing it leaves an empty table, so index i
        ' in the loop matches the row just loaded.
        Dim daMembers As SqlDataAdapter = New SqlDataAdapter("Select Top(1) * From  tblMemDetails", My.Settings.conClaims)
        daMembers.Fill(dsRead, "MemDeps")
        dsRead.Tables("MemDeps").Clear()
        Dim cbIK As SqlCommandBuilder = New SqlCommandBuilder(daMembers)
        Dim newRowIK As DataRow
        For i = 0 To (rcount - 1)
            newRowIK = dsRead.Tables("MemDeps").NewRow
            newRowIK("FK_MemberID") = xID
            newRowIK("nDepID") = dsRead.Tables("RawDep").Rows(i).Item("Dependant Number")
            k = dsRead.Tables("RawDep").Rows(i).Item("Dependant Type")
            xGender = dsRead.Tables("RawDep").Rows(i).Item("Dependant Sex")
            ' Type codes map H to Main, S to Spouse, and D to Son or Daughter by sex "M". Any
            ' other code is stored unchanged.
            Select Case k
                Case "H"
                    k = "Main"
                Case "S"
                    k = "Spouse"
                Case "D"
                    If xGender = "M" Then
                        k = "Son"
                    Else
                        k = "Daughter"
                    End If


            End Select
            newRowIK("tMemType") = k
            newRowIK("tSurname") = StrConv(dsRead.Tables("RawDep").Rows(i).Item("Dependant Surname"), 3)
            newRowIK("tNames") = StrConv(dsRead.Tables("RawDep").Rows(i).Item("Dependant First Name"), 3)
            newRowIK("tInitials") = dsRead.Tables("RawDep").Rows(i).Item("Dependant Initials")
            ' Null birth, join and waiting-period dates are replaced with fixed default date
            ' strings, so these columns are never written empty.
            If IsDBNull(dsRead.Tables("RawDep").Rows(i).Item("Dependant Birth Date")) Then
                newRowIK("dDOB") = "01/12/1949"
            Else
                newRowIK("dDOB") = dsRead.Tables("RawDep").Rows(i).Item("Dependant Birth Date")
            End If
            If IsDBNull(dsRead.Tables("RawDep").Rows(i).Item("Dependant On Date")) Then
                newRowIK("dSchemeJoin") = "01/12/2049"
            Else
                newRowIK("dSchemeJoin") = dsRead.Tables("RawDep").Rows(i).Item("Dependant On Date")
            End If
            If IsDBNull(dsRead.Tables("RawDep").Rows(i).Item("Waiting Period EndDate")) Then
                newRowIK("dSchemeBen") = "01/12/2049"
            Else
                newRowIK("dSchemeBen") = dsRead.Tables("RawDep").Rows(i).Item("Waiting Period EndDate")
            End If
            ' Only an exact "CURRENT" maps to Active; every other status is stored as Left.
            If dsRead.Tables("RawDep").Rows(i).Item("Status") = "CURRENT" Then
                newRowIK("tSchemeStatus") = "Active"
            Else
                newRowIK("tSchemeStatus") = "Left"
            End If
            'Handle Suspend Date
            xEnd = dsRead.Tables("RawDep").Rows(i).Item("Suspension StartDate ")
            '+++++++++++++++++++++++++++++++++++
            'Trim CR off CDT End Record
            '+++++++++++++++++++++++++++++++++++
            xEnd = xEnd.TrimEnd(vbCrLf)
            xLen = Len(xEnd)
            ' A suspension start date (from a column whose name ends in a space) overrides the
            ' status set above with Suspend. An empty value gets the default date instead.
            If String.IsNullOrEmpty(xEnd) Then
                newRowIK("dSuspensionDate") = "01/12/2049"
            Else
                newRowIK("dSuspensionDate") = dsRead.Tables("RawDep").Rows(i).Item("Suspension StartDate ")
                newRowIK("tSchemeStatus") = "Suspend"
            End If
            newRowIK("tLogUser") = "RenleFen"
            newRowIK("tLogDate") = DateTime.Today.ToShortDateString
            ' LoadDataRow with True leaves the row Unchanged, so SetAdded is needed for Update to
            ' insert it.
            dsRead.Tables("MemDeps").LoadDataRow(newRowIK.ItemArray, True)
            dsRead.Tables("MemDeps").Rows(i).SetAdded()
        Next
        Try
            ' All rows go in one Update. A failure shows a message, and rows before the failing
            ' one may already have been written.
            daMembers.Update(dsRead.Tables("MemDeps"))
        Catch exNP As Exception
            MsgBox("Dependant Details Update Issue ---- " + exNP.Message)
        End Try
        daMMS.Dispose()
        dsRead.Dispose()
    End Sub
    ''' <summary>
    ''' Handles each ORTHO*.zip in the import folder: unzip, load the XML into a DataSet, post it,
    ''' copy the zip to the backup folder, and delete the zip and the extracted XML.
    ''' </summary>
    Public Shared Sub ReadOrthoFiles()
        Dim diTar1 As New DirectoryInfo(My.Settings.strRENMEZAImpDir)
        Dim fi As FileInfo
        Dim arFile As FileInfo() = diTar1.GetFiles("ORTHO*.zip")

        ' With no matching archives there is nothing to do.
        If arFile.Length = 0 Then Exit Sub

        Dim xNewName As String
        Dim ds As DataSet
        Dim doc As XmlDataDocument
        Dim reader As XmlTextReader
        For Each fi In arFile
            'Skip files whose name contains F.zip
            If Not fi.Name.ToString.Contains("F.zip") Then
                ' Names containing "F.zip" never reach this block and stay in the folder. Inside
                ' it, only XmlException is caught, so any other error ends the whole loop.
                Try
                    'Unzip the Zip File
                    Call UnzipFiles(fi.Name, My.Settings.strRENMEZAImpDir, My.Settings.strRENMEZAImpDir)
                    If Not IsUnzipped Then Continue For

                    'Load the xml Data

                    xNewName = fi.FullName
                    ' The XML path comes from replacing every "zip" in the full path, so the
                    ' extracted file must sit beside the archive with the same base name.
                    xNewName = xNewName.Replace("zip", "xml")

                    'Load the extracted xml file
                    reader = New XmlTextReader(xNewName)
                    ' With no resolver, external entities and DTDs referenced by the file are not
                    ' fetched.
                    reader.XmlResolver = Nothing
                    doc = New XmlDataDocument()
                    ds = doc.DataSet
                    ' The schema is read with one reader and the data loaded with a second. The
                    ' schema must be in ds before doc.Load so the loaded elements fill its tables.
                    ds.ReadXmlSchema(reader)
                    reader.Close()
                    reader = New XmlTextReader(xNewName)
                    reader.XmlResolver = Nothing
                    reader.WhitespaceHandling = Xml.WhitespaceHandling.None
                    doc.Load(reader)
                    reader.Close()
                    'Validate and Post Claims
                    '
                    ' Dump Legacy File if F is included in name
                    '
                    If fi.Name.ToString.Contains("F.") Then
                    Else
                        ' PostOrtho receives the DataSet that is synchronised with the loaded
                        ' document, together with the XML path.
                        Call PostOrtho(ds, xNewName)
                    End If
                    'Archive the Zip File
                    fi.CopyTo(My.Settings.strRENMEZABackupDir + fi.Name, True)
                    'Delete zip file
                    fi.Delete()
                    ' The zip copy to the backup folder overwrites any earlier copy of the same
                    ' name. The extracted XML is removed only if it exists.
                    If System.IO.File.Exists(xNewName) Then System.IO.File.Delete(xNewName)
                Catch ex As XmlException
                    ' The archive that caused an XML load error is left in place, so it is picked
                    ' up again on the next run.
                    MsgBox("Ooops " + ex.Message)
                End Try
            End If
        Next
    End Sub
End Class
