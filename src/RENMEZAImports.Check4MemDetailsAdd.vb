' Reads comma-separated member lines and syncs them into the tblMemDetails table, updating the
' progress bar and labels on Form1 as it goes. For each line whose status field is "CURRENT", it
' resolves the scheme ID and member ID with EDIFunctions.bdQuickFind. It then either refreshes the
' name and status of an existing non-Left dependant record or inserts a new one. GetMemberType and
' GetStatusType turn the file's codes into the words stored in the table, and a count of inserted
' records is appended to the second label at the end.
Imports System.IO
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class RENMEZAImports

    ''' <summary>
    ''' Each element of DirList is one text line. Element 0 is never processed because the loop
    ''' starts at i = 1. Inserts run one at a time against My.Settings.conClaims, and any failure is
    ''' reported in a message box without stopping the loop.
    ''' </summary>
    Public Shared Sub Check4MemDetailsAdd(ByVal DirList As Array, ByVal xFile As String)
        Dim memArray As Object = Nothing
        Dim i As Integer = 1
        Dim memdet_count As Integer
        Dim viScheme As Integer
        Dim viMemNumber As String
        Dim tScheme As Object
        Dim NewSchemeID, NewMemberID As Integer
        Dim DoesExist
        Dim tSearchMember As String
        Dim SearchStr As String
        Dim StatusStr As String

        Form1.From1_ProgBar.Minimum = 0
        ' The maximum is one above the number of steps the loop can make, so the bar never reaches
        ' its maximum.
        Form1.From1_ProgBar.Maximum = DirList.Length + 1
        Form1.From1_ProgBar.Value = 0

        Form1.Form1_ProbarLbl1.Text = "Updating Member details from file " & xFile & "...."
        Form1.Form1_ProbarLbl1.Refresh()

        For viDirectoryFile As Integer = i To DirList.Length - 1
            memArray = DirList(viDirectoryFile).split(",")
            ' A line with no comma splits into a single field, for example a blank line. It is
            ' skipped, but it still advances the progress bar.
            If memArray.Length = 1 Then
            Else
                ' Any line that contains a comma must have at least 21 fields, because index 20
                ' holds the status.
                Dim tstatus As String = memArray(20)

                'get schemeid from tblschemetable
                If tstatus = "CURRENT" Then
                    viScheme = memArray(2)
                    ' The lookup result is a "|"-separated string. Its second field is taken as
                    ' the scheme ID.
                    tScheme = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tOption", viScheme, "tblSchemeTable", "", "", "id", Nothing)
                    tScheme = tScheme.Split("|")
                    NewSchemeID = tScheme(1)
                    viMemNumber = memArray(4)
                    DoesExist = EDIFunctions.bdQuickFind(My.Settings.conClaims, "tMemNumber", viMemNumber, "tblMemScheme", "FK_SchemeID", NewSchemeID, "id", Nothing)
                    DoesExist = DoesExist.split("|")
                    ' An empty first field means no member was found. NewMemberID then stays 0,
                    ' because it is reset at the end of every iteration, and that blocks the
                    ' insert branch below.
                    If Not String.IsNullOrEmpty(DoesExist(0)) Then
                        NewMemberID = DoesExist(2)
                    End If
                    SearchStr = Nothing
                    'if member already has details CURRENT then do nothing
                    '******************************************************************************************
                    SearchStr = EDIFunctions.bdQuickFind(My.Settings.conClaims, "FK_MemberID", NewMemberID, _
                    "tblMemDetails", "nDepID", memArray(5), "tSchemeStatus", Nothing)

                    ' A record whose status contains "Left" is treated as not found, so a fresh
                    ' record can be inserted for a member who rejoins.
                    If SearchStr.Contains("Left") Then SearchStr = ""
                    If Not String.IsNullOrEmpty(SearchStr) Then
                        tSearchMember = "Select * from tblMemDetails where FK_MemberID = " & NewMemberID & " and nDepID = @DepID" & _
                        " and tSchemeStatus <> 'Left'"
                        Dim ds = New DataSet()
                        Dim CreateDepDa As New SqlDataAdapter(tSearchMember, My.Settings.conClaims)
                        CreateDepDa.SelectCommand.Parameters.AddWithValue("@DepID", memArray(5))
                        ' The command builder creates the UPDATE command that CreateDepDa.Update
                        ' needs. This relies on the SELECT * query returning the table's key
                        ' column.
                        Dim cm As New SqlCommandBuilder(CreateDepDa)
                        CreateDepDa.Fill(ds)
                        Dim current_count As Integer = ds.Tables(0).Rows.Count()
                        'The member has CURRENT status so just Update the person info 16Jan2012
                        'If details don't exist then add them

                        If ds.Tables(0).Rows.Count > 0 Then
                            Dim InStr As String
                            ' Name and status are compared as one concatenated, uppercased string.
                            ' For example, stored "Smith","John","J","Active" gives
                            ' "SMITHJOHNJACTIVE". The file fields map CURRENT to "Active", so only
                            ' a real change in name, initials or status triggers a write.
                            InStr = Trim(ds.Tables(0).Rows(0).Item("tSurname")) & Trim(ds.Tables(0).Rows(0).Item("tNames")) & _
                            Trim(ds.Tables(0).Rows(0).Item("tInitials")) & Trim(ds.Tables(0).Rows(0).Item("tSchemeStatus"))
                            InStr = InStr.ToUpper
                            StatusStr = memArray(10) & memArray(8) & memArray(12) & GetStatusType(memArray(20))
                            StatusStr = StatusStr.ToUpper
                            If InStr <> StatusStr Then
                                'update details
                                Try
                                    ds.Tables(0).Rows(0).Item("tSurname") = memArray(10)
                                    ds.Tables(0).Rows(0).Item("tNames") = memArray(8)
                                    ds.Tables(0).Rows(0).Item("tInitials") = memArray(12)
                                    ' Only the first matching row is updated, even if several
                                    ' non-Left rows exist.
                                    ds.Tables(0).Rows(0).Item("tSchemeStatus") = GetStatusType(memArray(20))
                                    ds.Tables(0).Rows(0).Item("tLogDate") = Now()
                                    ds.Tables(0).Rows(0).Item("tLogUser") = My.User.Name
                                    CreateDepDa.Update(ds)
                                    ds.AcceptChanges()
                                Catch ex As Exception
                                    MsgBox("Could not update string " & StatusStr)
                                End Try
                            End If
                        End If
                    End If
                    ''Add member to tblMemDetails
                    If String.IsNullOrEmpty(SearchStr) And NewMemberID <> 0 Then

                        tSearchMember = "Select id from tblMemDetails where FK_MemberID = " & NewMemberID & " and nDepID = @DepID" & _
                        " and tSchemeStatus <> 'Left'"

                        Dim ds = New DataSet()
                        Dim da = New SqlDataAdapter(tSearchMember, My.Settings.conClaims)
                        da.SelectCommand.Parameters.AddWithValue("@DepID", memArray(5))
                        da.Fill(ds, "ActiveMembers")
                        Dim active_count As Integer = ds.Tables(0).Rows.Count()
                        da.Dispose()
                        ' A record is inserted only when no non-Left row exists for this member
                        ' and dependant number.
                        If active_count = 0 Then
                            'add member details record
                            Dim MemberType As String = GetMemberType(memArray(16), memArray(15))
                            Dim ds2 = New DataSet()
                            Dim tdate As String
                            ' The invariant culture fixes the separators and digits, so the
                            ' Substring offsets below always land on day, month and year.
                            tdate = Now.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                            ' The date is written as dd/MM/yyyy whatever the culture, and day and
                            ' month are swapped, so "16/01/2012" becomes "01/16/2012".
                            tdate = tdate.Substring(3, 2) & "/" & _
                            tdate.Substring(0, 2) & "/" & _
                            tdate.Substring(6, 4)

                            Dim Surname As String = memArray(10)
                            Dim Initials As String = memArray(12).replace("'", "")
                            Dim Names As String = memArray(8)
                            ' The parsed DOB is used only for this range check. The string in
                            ' memArray(11) is what gets bound to @DOB.
                            Dim DOB As Date = Date.Parse(memArray(11)).ToShortDateString
                            ' For a year before 1950 or a future date, the string is rebuilt from
                            ' characters 0–6, then "19", then characters 7–8.
                            If DOB.Year < 1950 Or DOB > Date.Today Then memArray(11) = memArray(11).substring(0, 7) & "19" & memArray(11).substring(7, 2)
                            Surname = StrConv(Surname, VbStrConv.ProperCase)
                            Names = StrConv(Names, VbStrConv.ProperCase)
                            ' VALUES is positional, so the order here must match the column order
                            ' of tblMemDetails. The member ID is concatenated into the SQL, while
                            ' the file fields are passed as parameters.
                            Dim InsertMembers As New SqlDataAdapter _
                            ("Insert into tblMemDetails Values(" & NewMemberID & ", " & _
                            "@DepID, @MemberType, @Surname, @Names, @Initials, @DOB, Null, " & _
                            "@Field18, @Field19, Null, 'Active', Null, @Field17, '', '', '', " & _
                            "@Field13, @LogDate, @LogUser)", My.Settings.conClaims)
                            With InsertMembers.SelectCommand.Parameters
                                .AddWithValue("@DepID", memArray(5))
                                .AddWithValue("@MemberType", MemberType)
                                .AddWithValue("@Surname", Surname)
                                .AddWithValue("@Names", Names)
                                .AddWithValue("@Initials", Initials)
                                .AddWithValue("@DOB", memArray(11))
                                .AddWithValue("@Field18", memArray(18))
                                .AddWithValue("@Field19", memArray(19))
                                .AddWithValue("@Field17", memArray(17))
                                .AddWithValue("@Field13", memArray(13))
                                .AddWithValue("@LogDate", tdate)
                                .AddWithValue("@LogUser", My.User.Name)
                            End With
                            Try
                                ' Calling Fill on the adapter executes its INSERT text as the
                                ' select command. The counter goes up only when this call does not
                                ' throw.
                                InsertMembers.Fill(ds2, "tblMemDetails")
                                memdet_count = memdet_count + 1
                            Catch ex As Exception
                                MsgBox("Could not update Member " & NewMemberID & " " & Surname)
                            End Try
                        End If
                    End If
                End If
            End If
            ' The reset stops the next line from reusing this line's member ID when its own lookup
            ' finds nothing.
            NewMemberID = Nothing
            Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
        Next

        ' The count is appended to the existing label text, so results from earlier files stay
        ' visible.
        Form1.Form1_ProbarLbl2.Text = Form1.Form1_ProbarLbl2.Text & " " & memdet_count & " Details recs created"
        memdet_count = Nothing
        Form1.Form1_ProbarLbl2.Refresh()
    End Sub

    ''' <summary>
    ''' "H", "S" and "D" map to Main, Spouse and Son or Daughter. For "D", any sex other than "M"
    ''' gives Daughter. Unrecognised codes return the literal text "Nothing" rather than a null
    ''' value.
    ''' </summary>
    Private Shared Function GetMemberType(ByVal xMemType As String, ByVal xSex As String)
        Select Case xMemType
            Case "H"
                xMemType = "Main"
            Case "S"
                xMemType = "Spouse"
            Case "D"
                If xSex = "M" Then
                    xMemType = "Son"
                Else
                    xMemType = "Daughter"
                End If
            Case Else
                xMemType = "Nothing"
        End Select
        Return xMemType
    End Function
    ''' <summary>
    ''' Only "LEFT SCHEME" and "CURRENT" map to Left and Active, and any other text gives "None".
    ''' The match is case-sensitive, so "Current" also gives "None".
    ''' </summary>
    Private Shared Function GetStatusType(ByVal xStatus As String)
        Try
            Select Case xStatus
                Case "LEFT SCHEME"
                    xStatus = "Left"
                Case "CURRENT"
                    xStatus = "Active"
                Case Else
                    xStatus = "None"
            End Select
        Catch ex As Exception
            xStatus = "Error"
        End Try
        Return xStatus
    End Function
End Class
