' Imports main-member lines from a comma-separated file into the claims database, one scheme
' membership per line. Each line whose field 16 is "H" is matched to a scheme through its option
' number. If flagged CURRENT, the line either refreshes the single active tblMemScheme row or
' inserts a new one. Otherwise, that member's active rows for the scheme are marked deleted and
' the linked tblMemDetails record is set to Left. A progress bar and two labels on Form1 report
' progress, and the second label finally shows how many members were inserted.
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class RENMEZAImports
    ''' <summary>
    ''' DirList holds the file's lines as elements. xFile is only displayed and stored as the import
    ''' file name on every row this method writes.
    ''' </summary>
    Public Shared Sub Check4MemSchemeAdd(ByVal DirList As Array, ByVal xFile As String)
        Dim Counter As Integer
        ' Chooses between writing a value or DBNull for the suspension column, and between the two
        ' insert statements below.
        Dim dteSuspensionStart As Nullable(Of Date)

        Form1.From1_ProgBar.Minimum = 0
        ' Each processed line advances the bar by one, so 10 lines move it from 0 to 9 against a
        ' maximum of 11.
        Form1.From1_ProgBar.Maximum = DirList.Length + 1
        Form1.From1_ProgBar.Value = 0
        Form1.Form1_ProbarLbl1.Text = "Updating main members from file " & xFile & "...."
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Text = "...."
        Form1.Form1_ProbarLbl2.Refresh()

        Dim split As Object = Nothing
        ' Starting at 1 means element 0 of DirList is never imported.
        For l As Integer = 1 To DirList.Length - 1
            split = DirList(l).split(",")
            ' A line without commas yields one field and is passed over. In "H" lines, field 4 is
            ' the member number, 20 the option status and 2 the numeric option.
            If split.Length = 1 Then
            ElseIf split(16) = "H" Then
                'START A NEW RECORD
                Dim strMemNo As String = split(4)
                Dim strOption As String = split(20)
                Dim inOption As Integer = CInt(split(2))

                Dim SchemeID As Object
                Dim inSchemeID As Integer
                Try

                    ' The scheme id is the second "|"-separated part of the lookup result. If the
                    ' lookup fails, the message is shown and the record is skipped.
                    SchemeID = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tOption", CStr(inOption), _
                                                        "tblSchemeTable", "", "", "id", Nothing)
                    ' The lookup result is split on "|", and CInt throws into the Catch if the
                    ' second part is missing or not a number.
                    SchemeID = SchemeID.Split("|")
                    inSchemeID = CInt(SchemeID(1))
                Catch ex As Exception
                    MsgBox("Could not update for scheme " & inOption & vbCrLf & ex.Message)
                    Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
                    ' Continue For skips the increment at the bottom of the loop, so the bar still
                    ' moves exactly once for this line.
                    Continue For
                End Try
                ' The comparison is exact and case-sensitive, so any other option value takes the
                ' removal branch.
                If strOption = "CURRENT" Then

                    Dim exists0 As String = Nothing
                    exists0 = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tMemNumber", strMemNo, _
                                                       "tblMemScheme", "FK_SchemeID", CStr(inSchemeID), "tStatus", Nothing)
                    ' Proceeds only when the looked-up status is empty or contains "Cur", so a
                    ' member already marked "Del" is not brought back here.
                    If ((String.IsNullOrEmpty(exists0) OrElse exists0.Contains("Cur")) And split(16) = "H") Then
                        'UPDATE THE SURNAME AND INITIALS
                        Dim CheckSQL As String = "Select * from tblMemScheme where tMemnumber = @MemNo and FK_SchemeID = @SchemeID and (tStatus is null or tStatus = 'Cur')"
                        Dim ds As New DataSet
                        Dim da As New SqlDataAdapter(CheckSQL, My.Settings.conClaims)
                        da.SelectCommand.Parameters.AddWithValue("@MemNo", strMemNo)
                        da.SelectCommand.Parameters.AddWithValue("@SchemeID", inSchemeID)
                        ' The command builder derives the update command from this select so that
                        ' da.Update can write the edited row back, which needs the select to
                        ' return a key column.
                        Dim cb As New SqlCommandBuilder(da)
                        da.Fill(ds, "ActiveMembers")
                        Dim dteExitDate As String
                        Dim strSurname As String
                        Dim strInitials As String
                        Dim strFirstnames As String
                        Dim dteJoinDate As String
                        Dim dteExitDatex As String

                        dteExitDate = Now.ToShortDateString
                        ' Surname and first names get their apostrophes doubled here, so "O'NEIL"
                        ' becomes "O''NEIL", and the doubled quote is collapsed back to one just
                        ' before each value is written.
                        strSurname = split(10).replace("'", "''")
                        strInitials = split(12).replace("'", "")
                        strFirstnames = split(8).replace("'", "''")
                        dteJoinDate = split(22).ToString
                        dteExitDatex = split(23).ToString
                        ' A non-blank exit date earlier than the join date is replaced by the
                        ' minimum date, for example exit 2020-01-01 with join 2021-06-01. Both
                        ' strings are parsed by CDate with the current culture, and this value is
                        ' only used as @SuspensionStart.
                        If dteExitDatex.Trim <> "" AndAlso CDate(dteExitDatex) < CDate(dteJoinDate) Then
                            dteExitDatex = Date.MinValue.ToShortDateString
                        End If

                        strSurname = StrConv(strSurname, VbStrConv.ProperCase)
                        strFirstnames = StrConv(strFirstnames, VbStrConv.ProperCase)

                        ' The insert stores this apostrophe-free, unconverted field 8 as the name,
                        ' while the update uses the proper-cased first names.
                        split(8) = split(8).replace("'", "")

                        ' This writes today's date as MM/dd/yyyy, so 5 March 2024 becomes
                        ' "03/05/2024".
                        dteExitDate = Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

                        Dim RecordsRet As Integer = ds.Tables(0).Rows.Count
                        ' Only exactly one active row is refreshed. Two or more active rows leave
                        ' the database untouched, because the insert below runs only when none are
                        ' found.
                        If RecordsRet = 1 Then
                            For f As Integer = 0 To ds.Tables(0).Rows.Count - 1
                                ds.Tables(0).Rows(f)("tMM_Surname") = strSurname.Replace("''", "'")
                                ds.Tables(0).Rows(f)("tMM_Name") = strFirstnames.Replace("''", "'")
                                ds.Tables(0).Rows(f)("tMM_Initials") = strInitials
                                ds.Tables(0).Rows(f)("dLogDate") = Now
                                ds.Tables(0).Rows(f)("txtImportFile") = xFile
                                ds.Tables(0).Rows(f)("tStatus") = "Cur"
                                ' The raw join-date string from field 22 is assigned, and the data
                                ' column converts it when the row is saved.
                                ds.Tables(0).Rows(f)("dtePolicyStart") = dteJoinDate
                                ds.Tables(0).Rows(f)("dteSuspensionStart") = If(dteSuspensionStart.HasValue, CObj(dteSuspensionStart.Value), DBNull.Value)
                            Next
                            da.Update(ds, "ActiveMembers")
                        End If
                        da.Dispose()


                        If RecordsRet = 0 Then
                            'Insert New Member
                            Dim ds1 As New DataSet
                            Dim da1 As SqlDataAdapter
                            If dteSuspensionStart.HasValue = False Then
                                ' The Values list is positional, so its order must match
                                ' tblMemScheme's column order. Fill executes the insert as the
                                ' adapter's select command and adds no rows to ds1.
                                da1 = New SqlDataAdapter("Insert into tblMemScheme Values(@SchemeID, @MemNo, @Surname, @Name, @Initials, '', @ImportFile, @LogDate, 'Cur', @PolicyStart, '')", My.Settings.conClaims)
                            Else
                                da1 = New SqlDataAdapter("Insert into tblMemScheme Values(@SchemeID, @MemNo, @Surname, @Name, @Initials, '', @ImportFile, @LogDate, 'Cur', @PolicyStart, @SuspensionStart)", My.Settings.conClaims)
                                da1.SelectCommand.Parameters.AddWithValue("@SuspensionStart", dteExitDatex)
                            End If
                            da1.SelectCommand.Parameters.AddWithValue("@SchemeID", inSchemeID)
                            da1.SelectCommand.Parameters.AddWithValue("@MemNo", strMemNo)
                            da1.SelectCommand.Parameters.AddWithValue("@Surname", strSurname.Replace("''", "'"))
                            da1.SelectCommand.Parameters.AddWithValue("@Name", split(8))
                            da1.SelectCommand.Parameters.AddWithValue("@Initials", strInitials)
                            da1.SelectCommand.Parameters.AddWithValue("@ImportFile", xFile)
                            da1.SelectCommand.Parameters.AddWithValue("@LogDate", dteExitDate)
                            da1.SelectCommand.Parameters.AddWithValue("@PolicyStart", dteJoinDate)
                            da1.Fill(ds1, "tblMemScheme")
                            ' Counter counts inserts only, and its total is shown in the second
                            ' label after the loop.
                            Counter = Counter + 1
                        End If
                    End If
                Else
                    Dim exists0 As String = Nothing
                    exists0 = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tMemNumber", strMemNo, _
                                                       "tblMemScheme", "FK_SchemeID", CStr(inSchemeID), "tStatus", Nothing)
                    ' Removal path: nothing is done when the member has no status for this scheme
                    ' or the status already contains "Del".
                    If String.IsNullOrEmpty(exists0) Or exists0.Contains("Del") Then
                    Else
                        Dim CheckSQL As String = "Select * from tblMemScheme where tMemnumber = @MemNo and FK_SchemeID = @SchemeID and (tStatus is null or tStatus = 'Cur')"
                        Dim ds As New DataSet
                        Dim da As New SqlDataAdapter(CheckSQL, My.Settings.conClaims)
                        da.SelectCommand.Parameters.AddWithValue("@MemNo", strMemNo)
                        da.SelectCommand.Parameters.AddWithValue("@SchemeID", inSchemeID)
                        Dim cb As New SqlCommandBuilder(da)
                        da.Fill(ds, "DeletedMembers")
                        ' Every active row for the member and scheme is marked "Del" and saved in
                        ' one Update call.
                        Dim DelRecords As Integer = ds.Tables(0).Rows.Count

                        For f As Integer = 0 To DelRecords - 1
                            ds.Tables(0).Rows(f)("dLogDate") = Now
                            ds.Tables(0).Rows(f)("txtImportFile") = xFile
                            ds.Tables(0).Rows(f)("tStatus") = "Del"
                        Next
                        da.Update(ds, "DeletedMembers")
                        ' The id of the first matched tblMemScheme row keys the tblMemDetails
                        ' update through FK_MemberID. The exit date is passed as the raw text of
                        ' field 7.
                        Dim MemNo As Integer = CInt(ds.Tables(0).Rows(0)("id"))
                        Dim sql As String = "Update tblMemDetails Set tSchemeStatus = 'Left', tLogDate = @LogDate, " & _
                        "dSchemeExit = @SchemeExit Where FK_MemberID = @MemberID"
                        Dim myConnection As New SqlConnection(My.Settings.conClaims)
                        myConnection.Open()
                        Dim myCommand As New SqlCommand(sql, myConnection)
                        myCommand.Parameters.AddWithValue("@LogDate", CStr(Now))
                        myCommand.Parameters.AddWithValue("@SchemeExit", split(7))
                        myCommand.Parameters.AddWithValue("@MemberID", MemNo)
                        ' Finally closes the connection even when the update throws, and the
                        ' exception still leaves the method.
                        Try
                            myCommand.ExecuteNonQuery()
                        Finally
                            myConnection.Close()
                        End Try
                    End If
                End If
            End If
            Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
        Next

        Form1.Form1_ProbarLbl2.Text = Counter & " New Main Members"
        Counter = Nothing
        Form1.Form1_ProbarLbl2.Refresh()
    End Sub

End Class
