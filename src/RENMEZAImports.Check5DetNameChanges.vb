' Brings a staging member list into line with the claims database and moves import files into
' backup folders. Check5DetNameChanges pairs staging rows with current member detail rows by sort
' position and records each pair whose details differ. It then loads tblMemDetails, overwrites the
' matching rows and writes them back through a command builder. AutoImportMember depends on
' GetLogonDetails having filled dsLogon with the folder settings before it reads them. Each
' database call swaps the server token in the connection string when it runs on the named host.
Imports System.IO
Imports Ionic.Zip
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.Data.OleDb
Imports FTPChecker
Imports System.Deployment

Partial Public Class RENMEZAImports


    ''' <summary>
    ''' Compares each staging row with the current row at the same position and rewrites differing
    ''' member details; Auto adds the change count to the console and to xDic. On a failed write it
    ''' clears xMemberLoadContinue.
    ''' </summary>
    Public Shared Sub Check5DetNameChanges(ByVal xFund As String, Optional Auto As Boolean = False)

        'NOTE : Also checks for Spouse and children roles
        Dim TmpImp As New DataSet
        Dim strConRENMEZATmp As String


        ' Only staging rows with a numeric membership number and a Current status are read.
        strConRENMEZATmp = "Select * from tmpMemberList where IsNumeric([Membership Number])=1 and Status = 'Current'"

        Dim ClaimsConnection As New SqlClient.SqlConnection(My.Settings.conClaims)

        Dim tmpConstring As String
        tmpConstring = ClaimsConnection.ConnectionString

        ' Only on the named host is the server token in the connection string replaced.
        If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
            tmpConstring = ClaimsConnection.ConnectionString.Replace("DATABASESERVER", "TelderixServer")
        End If

        ClaimsConnection.ConnectionString = tmpConstring

        Dim dsTmpImpAdapter As New SqlDataAdapter(strConRENMEZATmp, ClaimsConnection)

        dsTmpImpAdapter.Fill(TmpImp, "tmpImport")
        Dim intTotal As Integer
        intTotal = TmpImp.Tables("tmpImport").Rows.Count


        ' The member and dependant numbers are converted to varchar, so the view filter and sort
        ' below treat them as text.
        strConRENMEZATmp = "SELECt dbo.tblMemDetails.*, dbo.tblMemScheme.tFund," & _
                        " " & _
                        " Convert(varchar,dbo.tblMemScheme.tMemNumber) as MemberNo, Convert(varchar, nDepID) as DepNo" & _
                        " FROM dbo.tblMemDetails INNER JOIN dbo.tblMemScheme ON" & _
                        " dbo.tblMemDetails.FK_MemberID = dbo.tblMemScheme.id" & _
                        " Where tFund = @Fund"

        Dim CurrentDepAdapter As New SqlDataAdapter(strConRENMEZATmp, ClaimsConnection)
        CurrentDepAdapter.SelectCommand.Parameters.AddWithValue("@Fund", If(xFund, ""))

        CurrentDepAdapter.Fill(TmpImp, "CurrentMembers")

        ' Both views are sorted by member number descending, then dependant number, because rows
        ' are paired by index rather than by key. Any extra or missing row on either side shifts
        ' every later pair.
        Dim DepView As DataView = New DataView(TmpImp.Tables("tmpImport"), _
                                               "Status = 'CURRENT' AND Len([Fund Number]) > 0", _
                                               "[Membership Number] Desc, [Dependant Number]", _
                                               DataViewRowState.CurrentRows)

        Dim CurrentView As DataView = New DataView(TmpImp.Tables("CurrentMembers"), _
                                                 "tSchemeStatus = 'Active' and MemberNo <> '8'", _
                                                 "MemberNo Desc, DepNo", _
                                                  DataViewRowState.CurrentRows)

        Form1.Form1_ProbarLbl1.Text = "Starting name comparison...."
        Form1.Form1_ProbarLbl1.Refresh()

        Dim CurRowView, TmpRowView As DataRowView
        Dim FullName As String
        Dim intCurDep As Integer
        Dim xTMPDOB As String
        Dim xTMPTitle As String
        Dim xTMPYear As String
        Dim FullDate As Object
        Dim strTempDay As String
        Dim MemDOB As String

        Dim strDepArray As New ArrayList
        Dim strCurDepSQL As String
        Dim ChangedRow As DataRow
        Dim MemType As String
        Dim DepArray As Object
        Dim SpouseID As Object
        Dim strTempSearch As String
        Dim DayDiff As Integer
        Dim intYear As String
        Dim strTempYear As String

        ' Unequal counts end the comparison with a message. If no current members exist, nothing
        ' is compared, but the update phase still runs with an empty list.
        If DepView.Count <> CurrentView.Count And CurrentView.Count > 0 Then
            MsgBox("Member Dependant rows are not in balance - Quiting" & DepView.Count & " vs " & CurrentView.Count)
        ElseIf CurrentView.Count > 0 Then

            For intCurDep = 0 To DepView.Count - 1

                CurRowView = CurrentView.Item(intCurDep)
                TmpRowView = DepView.Item(intCurDep)

                If CurRowView.Item(22) = 3554908 Then 'Conjugal spouse - Spouse title changes from XY to XX

                    xTMPTitle = "XY"

                End If

                ' The staging date is handled as text with a two-digit year at positions 7 and 8,
                ' as in a nine-character value such as 05-Mar-87.
                xTMPDOB = TmpRowView.Item(11)

                strTempYear = TmpRowView.Item(11).ToString.Substring(7, 2)

                ' Two-digit years are compared as strings against the current two-digit year. With
                ' a current year of 25, "87" becomes 1987, "10" becomes 2010, and "00" becomes
                ' 2000.
                intYear = Year(Now).ToString.Substring(2, 2)

                xTMPYear = "1800"

                If strTempYear <= "99" And strTempYear > intYear Then
                    xTMPYear = "19" & strTempYear
                Else

                    If strTempYear = "00" Then

                        xTMPYear = "20" & strTempYear

                    End If

                    If strTempYear > "00" And strTempYear <= intYear Then

                        xTMPYear = "20" & strTempYear

                    End If

                End If

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                FullDate = xTMPDOB.Remove(7, 2)
                ' Removing the two-digit year and appending four digits turns 05-Mar-87 into
                ' 05-Mar-1987, which CDate can parse.
                FullDate = FullDate & xTMPYear

                ' A date that still falls today or later is moved back a century. For example,
                ' 20-Dec-2025 read on an earlier day of 2025 takes "25" from positions 9 and 10
                ' and becomes 20-Dec-1925.
                If CDate(FullDate) >= Now Then


                    If CDate(FullDate) > DateAdd(DateInterval.Year, 6, Now) Then
                        MsgBox("OutToppie")
                    End If

                    strTempDay = FullDate.Substring(9, 2)

                    FullDate = FullDate.Remove(7, 4)
                    FullDate = FullDate & ("19" & strTempDay)

                End If


                ' The current date of birth (column 7) is compared in whole days. Zero means the
                ' two dates agree.
                DayDiff = DateDiff(DateInterval.Day, CurRowView.Item(7), FullDate)

                ' The two name columns are joined in upper case. If the result is longer than 32
                ' characters, only the first column is kept.
                FullName = Trim(TmpRowView.Item(8).ToString.ToUpper & " " & TmpRowView.Item(9).ToString.ToUpper)

                If FullName.Length > 32 Then
                    FullName = Trim(TmpRowView.Item(8).ToString.ToUpper)
                End If

                ' A row counts as unchanged only when surname, names, initials, ID number and date
                ' of birth all match, ignoring case on the text fields.
                If (CurRowView.Item(4).ToString.ToUpper = TmpRowView.Item(10).ToString.ToUpper) And _
                        (Trim(CurRowView.Item(5).ToString.ToUpper) = FullName) And _
                        (Trim(CurRowView.Item(6).ToString.ToUpper) = TmpRowView.Item(12).ToString.ToUpper) And _
                        (CurRowView.Item(18) = TmpRowView.Item(13)) And _
                        DayDiff = 0 Then

                Else

                    MemDOB = TmpRowView.Item(11).ToString.Substring(7, 2)

                    If Len(MemDOB) = 1 Then
                        MemDOB = "0" + MemDOB
                    End If

                    If DayDiff > -365 Then
                        ' Each change is stored as one pipe-joined string: surname, names,
                        ' initials, ID number, current row id, date and member type code. The
                        ' update loop below reads these fields by position.
                        strDepArray.Add(StrConv(TmpRowView.Item(10), VbStrConv.ProperCase) & "|" & StrConv(FullName, VbStrConv.ProperCase) & "|" & TmpRowView.Item(12) & "|" & TmpRowView.Item(13) & "|" & CurRowView.Item(0) & "|" & FullDate & "|" & TmpRowView.Item(16))
                    Else
                        strDepArray.Add(StrConv(TmpRowView.Item(10), VbStrConv.ProperCase) & "|" & StrConv(FullName, VbStrConv.ProperCase) & "|" & TmpRowView.Item(12) & "|" & TmpRowView.Item(13) & "|" & CurRowView.Item(0) & "|" & FullDate & "|" & TmpRowView.Item(16))
                    End If

                End If


            Next

        End If

        ' The whole table is loaded so that the command builder can produce an update command from
        ' this plain select.
        strCurDepSQL = "Select * from tblMemDetails"

        Dim CurDepAdapter As New SqlDataAdapter(strCurDepSQL, ClaimsConnection)

        CurDepAdapter.Fill(TmpImp, "RawDependants")

        ' Make id the primary key.
        Dim keys(0) As DataColumn
        keys(0) = TmpImp.Tables("RawDependants").Columns("id")
        ' A primary key on id is required for Rows.Find to look rows up by the id stored in field
        ' 4.
        TmpImp.Tables("RawDependants").PrimaryKey = keys

        intCurDep = 0

        For intCurDep = 0 To strDepArray.Count - 1

            DepArray = strDepArray(intCurDep).ToString.Split("|")
            SpouseID = strDepArray(intCurDep).ToString.Split("|")

            strTempSearch = "id = " & SpouseID(4)
            ChangedRow = TmpImp.Tables("RawDependants").Rows.Find(SpouseID(4))

            ChangedRow.Item("tSurname") = StrConv(DepArray(0), VbStrConv.ProperCase)
            ChangedRow.Item("tNames") = Trim(StrConv(DepArray(1), VbStrConv.ProperCase))
            ChangedRow.Item("tInitials") = DepArray(2)
            ChangedRow.Item("tIDNo") = DepArray(3)
            ChangedRow.Item("tLogDate") = Now
            ' The date string rebuilt above, for example 05-Mar-1987, is written to dDOB.
            ChangedRow.Item("dDOB") = DepArray(5)

            MemType = "Unknown"
            ' The codes H, S and D map to Main, Spouse and Dependant. Any other code is stored as
            ' Unknown.
            If DepArray(6) = "H" Then
                MemType = "Main"
            End If

            If DepArray(6) = "S" Then
                MemType = "Spouse"
            End If

            If DepArray(6) = "D" Then
                MemType = "Dependant"
            End If

            ChangedRow.Item("tMemType") = MemType
            ChangedRow.Item("tLogUser") = My.User.Name

        Next

        Form1.Form1_ProbarLbl1.Text = "Updating database with new and resigned dependants...."
        Form1.Form1_ProbarLbl1.Refresh()

        Form1.Form1_ProbarLbl2.Text = strDepArray.Count & " dependants changed"
        Form1.Form1_ProbarLbl2.Refresh()

        Try

            Dim DepCMDBuilder As SqlCommandBuilder = New SqlCommandBuilder(CurDepAdapter)

            ' Only rows changed in the loop above are modified, so only those rows are written
            ' back.
            CurDepAdapter.Update(TmpImp, "RawDependants")

        Catch ex As Exception

            ' The failure is shown on the label, the change count is not logged, and the import
            ' stops as after Msg 1 and Msg 2.
            Form1.Form1_ProbarLbl1.Text = "Could not update database - Program aborted (Msg 3)"
            Form1.Form1_ProbarLbl1.Refresh()
            xMemberLoadContinue = False
            Exit Sub

        End Try


        ' In automatic runs, the change count goes to the console and is added to xDic as a
        ' pipe-separated entry.
        If Auto Then
            Console.WriteLine("Dependant detail changes " & strDepArray.Count)
            xDic.Add("DependantDetailChanges" & "|" & strDepArray.Count)
        End If

        TmpImp.Dispose()

    End Sub




    ''' <summary>
    ''' WEEKLY MEMBER AUTO IMPPORT BAT FILE --Not In Use , no longer relevant.
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub AutoImportMember()

        Dim intFile As Integer

        ' This call fills dsLogon's FTPDetails table; the first row supplies the save and backup
        ' folders.
        GetLogonDetails("Mem")

        Dim DI As New DirectoryInfo(dsLogon.Tables("FTPDetails").Rows(0).Item("SaveFolder").ToString)

        For Each x As IO.FileInfo In DI.GetFiles

            If x.Extension.ToUpper = ".ZIP" Then
                ' Only files with a .zip extension, in any case, are counted. A count of zero is
                ' logged and the routine stops.
                intFile += 1
            End If
        Next

        If intFile = 0 Then

            FTPChecker.FTPCheckerMainClass.DoLogFileEntry("No Member import files were found " & Date.Now.ToString("u"), "Member")
            Exit Sub

        End If


        For Each x As IO.FileInfo In DI.GetFiles

            ' NewAddMember(True) is called once for each file whose name starts with the prefix.
            ' The file itself is not passed to it.
            If x.Name.StartsWith("CON466B") Then

                NewAddMember(True)

                FTPChecker.FTPCheckerMainClass.DoLogFileEntry("Database posted " & x.Name, "Member")

                Try

                    ' BackupFolder is joined straight to the file name, so it must end with a path
                    ' separator. Move errors are ignored. When a copy already exists in the backup
                    ' folder, that copy is kept and the import file is deleted.
                    Dim xSource As String = x.FullName
                    Dim xBackup As String = dsLogon.Tables("FTPDetails").Rows(0).Item("BackupFolder").ToString & x.Name
                    If IO.File.Exists(xBackup) = False Then
                        x.MoveTo(xBackup)
                    End If
                    If IO.File.Exists(xSource) = True Then
                        IO.File.Delete(xSource)
                    End If

                Catch ex As Exception

                End Try

            End If

        Next

    End Sub

    ''' <summary>
    ''' Loads the FTP settings row for the given type and for the system chosen by host name into
    ''' dsLogon's FTPDetails table.
    ''' </summary>
    Public Shared Sub GetLogonDetails(ByVal xFTPType As String)

        Dim xSystem As String

        Try
            xSystem = "DATABASESERVER"
            Dim strConn As Object = My.Settings.conSTR

            If My.Computer.Name.ToString = "TELDERIXSERVER" Then
                xSystem = "TelderixServer"
                ' The same host check here also sets the System parameter, so the lookup returns
                ' the row for the host it runs on.
                strConn = strConn.replace("DATABASESERVER", "TelderixServer")
            End If

            Dim strConLogons As String

            strConLogons = "Select * from tblFTPDEtails where Type = @Type AND System = @System"

            Dim mySQLConLogons As New SqlConnection(strConn)
            Dim psAuthorization As New SqlDataAdapter(strConLogons, mySQLConLogons)
            psAuthorization.SelectCommand.Parameters.AddWithValue("@Type", If(xFTPType, ""))
            psAuthorization.SelectCommand.Parameters.AddWithValue("@System", xSystem)

            ' Every table in dsLogon is removed before the fill, so only the new FTPDetails table
            ' remains.
            dsLogon.Tables.Clear()
            psAuthorization.Fill(dsLogon, "FTPDetails")

        Catch ex As Exception
            ' On failure, a message box shows the connection setting and the error, and dsLogon
            ' may be left without FTPDetails.
            MsgBox("Error in getting the logon details for " & My.Settings.conSTR & vbCrLf & vbCrLf & ex.Message.ToString)
            Exit Sub
        End Try

    End Sub

    Public Shared Sub CleanImportsFolder()

        '======================================================
        'Cleans the imports folder and moves any previous files to the 
        'backup folder // a file that already exists in the backup folder is deleted
        '======================================================

        Dim diImp As New System.IO.DirectoryInfo(My.Settings.strRENMEZAImpDir)
        Dim fiCurImp As System.IO.FileInfo

        Dim aryFi As System.IO.FileInfo() = diImp.GetFiles("*.*")

        ' An empty imports folder needs no work.
        If aryFi.Length = 0 Then
            Exit Sub
        End If

        Dim imp As String
        For Each fiCurImp In aryFi                                    'FULL PATH

            ' strRENMEZABackupDir is joined without a separator, so it must end with one.
            imp = My.Settings.strRENMEZABackupDir & fiCurImp.Name
            If System.IO.File.Exists(imp) = True Then                 'file exists in backup folder do this else move on
                fiCurImp.Delete()
            Else
                fiCurImp.MoveTo(My.Settings.strRENMEZABackupDir & fiCurImp.Name)   'MOVE THE FILES SO THE IMPRT = 0
            End If

        Next

    End Sub

    ''' <summary>
    ''' Returns the connection string, not a connection object. Because no return type is declared,
    ''' it returns Object.
    ''' </summary>
    Public Shared Function GetSqlConnection(ByVal xConString As String)

        'Checks if you are working off site and if yes changes the connection string to the off-site database server.
        Dim strConn As String = String.Empty

        ' The host name is compared in upper case, so any casing of the named host gets the
        ' replaced server.
        If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
            strConn = xConString.Replace("DATABASESERVER", "TelderixServer")
            Return strConn
        Else
            strConn = xConString
            Return strConn
        End If

    End Function


End Class
