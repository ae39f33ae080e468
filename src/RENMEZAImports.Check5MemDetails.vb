' Compares a fund's imported member list with the dependants already stored for that fund, and
' writes the differences back to tblMemDetails. Both sets are loaded into one DataSet, sorted the
' same way and walked in step. Each pair is classed as matched, new, restored or removed, and the
' keys for each class collect in ArrayLists. After a confirmation check on the number of removals,
' removed rows are marked Left, restored rows are reactivated and new dependants are inserted.
' Progress is shown on Form1's labels and counts are added to xDic.
Imports System.Data.SqlClient
Imports ITooth_Reports
Imports iToothSharedCode.clsSharedFunctions
Imports System.IO.Ports
Imports it.FTPChecker
Imports System.IO.File
Imports System.Drawing.Printing




Partial Public Class RENMEZAImports


    ''' <summary>
    ''' A Nothing xFund becomes an empty string in the query filter. Auto only decides whether the
    ''' new-dependant count is logged and added to xDic at the end.
    ''' </summary>
    Public Shared Sub Check5MemDetails(ByVal xFile As String, ByVal xFund As String, Optional ByVal Auto As Boolean = False)

        Dim xFileName As Object = xFile.Split("\")
        Form1.Form1_ProbarLbl1.Text = "Preparing data for dependant comparison...."
        Form1.Form1_ProbarLbl1.Refresh()

        Dim xSQL As String
        Dim xDs As New DataSet
        xSQL = "Select * from tmpMemberList where IsNumeric([Membership Number])=1 and Status = 'Current'"
        Dim xConnection As New SqlConnection(My.Settings.conClaims)
        Dim xConstr As String = xConnection.ConnectionString
        ' On one named host, the DATABASESERVER placeholder in the configured connection string is
        ' replaced with that host's server name; elsewhere the setting is used unchanged.
        If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
            xConstr = xConnection.ConnectionString.Replace("DATABASESERVER", "TelderixServer")
        End If
        xConnection.ConnectionString = xConstr
        Dim xCmd As SqlDataAdapter
        xCmd = New SqlDataAdapter(xSQL, xConnection)
        xCmd.Fill(xDs, "tmpImport")

        Dim xCTotals As Integer = xDs.Tables("tmpImport").Rows.Count
        xSQL = "SELECt dbo.tblMemDetails.*, dbo.tblMemScheme.tFund,  Convert(varchar,dbo.tblMemScheme.tMemNumber) as MemberNo,Convert(Varchar,nDepid) As DepNo  FROM dbo.tblMemDetails INNER JOIN dbo.tblMemScheme ON dbo.tblMemDetails.FK_MemberID = dbo.tblMemScheme.id Where tFund = @Fund"
        Dim xCmd2 As New SqlDataAdapter(xSQL, xConnection)
        xCmd2.SelectCommand.Parameters.AddWithValue("@Fund", If(xFund, String.Empty))
        xCmd2.Fill(xDs, "CurrentMembers")

        ' The walk below only lines up because both views sort alike: member number descending,
        ' then dependant number ascending. MemberNo and DepNo are converted to varchar in the
        ' query, so the stored side sorts as text.
        Dim xView As New DataView(xDs.Tables("tmpImport"), "Status = 'CURRENT' AND Len([Fund Number]) > 0", "[Membership Number] Desc, [Dependant Number]", DataViewRowState.CurrentRows)
        Dim xView2 As New DataView(xDs.Tables("CurrentMembers"), "tSchemeStatus = 'Active' and MemberNo <> '8'", "MemberNo Desc, DepNo", DataViewRowState.CurrentRows)

        Dim xDeleted As New ArrayList  'To hold Members that need to be de-activated
        Dim xNew As New ArrayList  'To hold records that need to be added  
        Dim xRejoin As New ArrayList
        Dim xDone As New ArrayList  'To hold those which have been tested ending in a break
        Dim xReRegistered As New ArrayList 'To Hold those that have been removed and have to be restored
        Dim xStartInit As Date = Now()
        Dim xStop As Boolean = True
        Dim xCDateright As String = String.Empty

        Form1.Form1_ProbarLbl1.Text = "Starting dependant comparison...."
        Form1.Form1_ProbarLbl1.Refresh()

        ' With no stored rows for the fund there is nothing to compare against, so nothing is
        ' marked, inserted or saved.
        If xDs.Tables("CurrentMembers").Rows.Count = 0 Then
            Exit Sub
        End If

        Dim xViewCtr As Integer = 0  'Tracks current Source record being evaluated
        Dim xDepCtr As Integer = 0  'Tracks current Destination record being evaluated
        Dim xRecsChecked As Integer = 0  'Total number of records checked
        Dim xControlRec As Integer = 0  'Using this to control the recs Checked so when match is found the rows are re-synchronised
        ' xViewCtr walks the import view and xDepCtr walks the stored view. Because the import
        ' index is the loop variable, a branch that must retry the same import row decrements it.
        For xViewCtr = 0 To xView.Count - 1
            Dim xDepReg As DataRowView
            Dim xMemberReg As DataRowView
            Dim xDepPlus As DataRowView
            Try
                xDepReg = xView.Item(xViewCtr)
                xMemberReg = xView2.Item(xDepCtr)
                ' Reading one row ahead lets the restore test peek at the next import row. On the
                ' last import row, or past the end of the stored view, the read raises
                ' IndexOutOfRangeException and the Catch ends the walk.
                xDepPlus = xView.Item(xViewCtr + 1)
                xRecsChecked += 1 : xControlRec += 1

                ' Import columns 4 and 5 are compared with stored columns 22 and 2. A match
                ' advances both sides and keeps the member number in xCDateright for the next
                ' test.
                If xDepReg(4) = xMemberReg(22) And xDepReg(5) = xMemberReg(2) Then
                    'Same Person
                    xDepCtr += 1
                    xStop = True
                    xDone.Add(xDepReg(4))
                    xControlRec = xRecsChecked
                    xCDateright = xDepReg(4)
                    Console.WriteLine(xViewCtr)
                ElseIf xCDateright = xDepReg(4) Or (xDepReg(4) = xMemberReg(22) And xDepReg(5) <> xMemberReg(2)) Then
                    'This shd be a new dependant
                    xNew.Add((xDepReg(4) & "/") & xDepReg(5))
                    ' A further row for the last matched member, or the same member with another
                    ' dependant number, is treated as new. Only the import side advances. Columns
                    ' 4 to 24 are joined with pipes so the insert step can read them back by
                    ' position, and a value containing a pipe shifts every later position.
                    xRejoin.Add(xDepReg(4) & "|" & xDepReg(5) & "|" & xDepReg(6) & "|" & xDepReg(7) & "|" & xDepReg(8) & "|" & xDepReg(9) & "|" & xDepReg(10) & "|" & xDepReg(11) & "|" & xDepReg(12) & "|" & xDepReg(13) & "|" & xDepReg(14) & "|" & xDepReg(15) & "|" & xDepReg(16) & "|" & xDepReg(17) & "|" & xDepReg(18) & "|" & xDepReg(19) & "|" & xDepReg(20) & "|" & xDepReg(21) & "|" & xDepReg(22) & "|" & xDepReg(23) & "|" & xDepReg(24))
                    Console.WriteLine("Added - " & xViewCtr & " - " & xDepReg(4) & "/" & xDepReg(5))
                ElseIf xMemberReg(22) = xDepPlus(4) And xMemberReg(2) = xDepPlus(5) Then
                    'Check if last record as already been added, and ready to be deleted
                    Console.WriteLine(("Restored - " & xMemberReg(22) & "/") & xMemberReg(2))
                    ' When the stored row equals the next import row, the current import row is
                    ' queued with its column 0 for reinstatement and the stored index advances.
                    xReRegistered.Add(xDepReg(4) & "/" & xDepReg(5) & "|" & xDepReg(0))
                    xDepCtr += 1
                Else
                    Console.WriteLine("Deleted - " & xMemberReg(22) & "/" & xMemberReg(2))
                    ' Otherwise the stored row is queued for removal with its id from column 0.
                    ' Stepping xViewCtr back makes Next re-test the same import row against the
                    ' following stored row. E.g. imported 500/1, 498/1, 497/1 against stored
                    ' 500/1, 499/1, 498/1: 499/1 fails every test and is queued, then 498/1
                    ' matches.
                    xDeleted.Add(xMemberReg(22) & "/" & xMemberReg(2) & "|" & xMemberReg(0))
                    xDepCtr += 1
                    xViewCtr -= 1
                End If
            Catch ex As IndexOutOfRangeException
                Dim xImportMemNo As String = xDepReg(4)
                Dim xCurrentMemNo As String = xMemberReg(22)
                Dim xCurrentDepNo As String = xMemberReg(2)
                Dim xImportDepNo As String = xDepReg(5)
                ' Reached when a view runs out. The rows last read get one more check for a new
                ' dependant of the same member, then the loop is left, so no later import rows are
                ' compared.
                If xDepReg(4) = xMemberReg(22) And xDepReg(5) <> xMemberReg(2) Then
                    xNew.Add((xDepReg(4) & "/") & xDepReg(5))
                    xRejoin.Add(xDepReg(4) & "|" & xDepReg(5) & "|" & xDepReg(6) & "|" & xDepReg(7) & "|" & xDepReg(8) & "|" & xDepReg(9) & "|" & xDepReg(10) & "|" & xDepReg(11) & "|" & xDepReg(12) & "|" & xDepReg(13) & "|" & xDepReg(14) & "|" & xDepReg(15) & "|" & xDepReg(16) & "|" & xDepReg(17) & "|" & xDepReg(18) & "|" & xDepReg(19) & "|" & xDepReg(20) & "|" & xDepReg(21) & "|" & xDepReg(22) & "|" & xDepReg(23) & "|" & xDepReg(24))
                    Console.WriteLine("Added - " & xViewCtr & " - " & xDepReg(4) & "/" & xDepReg(5))
                End If
                Exit For
            End Try
        Next

        Dim xDeletedRecs As Integer = xDeleted.Count
        If xDeletedRecs > 0 Then
            ' Removals above 1% of the import rows need confirmation: 11 of 1000 gives 0.011 and
            ' prompts, while 10 gives exactly 0.01 and does not. Cancel returns 2, which clears
            ' xMemberLoadContinue and leaves before anything is written.
            If xDeletedRecs / xView.Count > 0.01 Then
                Dim xAnswer As Integer = MsgBox("Oooop the update program is trying to delete " & xDeletedRecs & " records. Verify that this is correct", MsgBoxStyle.OkCancel)
                If xAnswer = 2 Then
                    xMemberLoadContinue = False
                    Exit Sub
                End If
            End If
        End If

        xSQL = "Select * from tblMemDetails"
        Dim xCmd3 As New SqlDataAdapter(xSQL, xConnection)
        xCmd3.Fill(xDs, "RawDependants")
        Dim pk(1) As DataColumn
        pk(0) = xDs.Tables("RawDependants").Columns("id")
        ' Keying on id lets Rows.Find locate each stored row from the id queued with its removal.
        xDs.Tables("RawDependants").PrimaryKey = pk

        'Update table with deleted Members.
        xViewCtr = 0
        For xViewCtr = 0 To xDeleted.Count - 1

            Dim xSplit As Object = xDeleted(xViewCtr).ToString.Split("|")
            Dim xFrom As String = "id = " & xSplit(1)
            Dim Rows As DataRow = xDs.Tables("RawDependants").Rows.Find(xSplit(1))

            With Rows
                ' The row is kept, not deleted; it is marked Left with flag D and an exit date of
                ' now.
                .Item("dSchemeExit") = Now()
                .Item("tSchemeStatus") = "Left"
                .Item("tFlag1") = "D"
                .Item("tLogDate") = Now()
                .Item("tLogUser") = My.User.Name
            End With
        Next

        'Reinstate those that have rejoined
        xViewCtr = 0
        For xViewCtr = 0 To xReRegistered.Count - 1
            Dim xSplit As Object = xReRegistered(xViewCtr).ToString.Split("|")
            Dim xSplit1 As Object = xSplit(0).ToString.Split("/")
            ' The member id comes from the imported member number and the queued column 0 value,
            ' then the dependant id within that member. A zero dependant id leaves the row
            ' untouched.
            Dim xTMemDef As Integer = FindMemberID(xSplit1(0), xSplit(1))
            Dim xTDepDef As Integer = FindDependantID(xTMemDef, xSplit1(1))
            Dim xFrom As String = "id = " & xTDepDef
            Dim Rows As DataRow = xDs.Tables("RawDependants").Rows.Find(xTDepDef)
            If xTDepDef = 0 Then
                xTDepDef = 0
            Else
                With Rows
                    ' Reinstated rows get the same far-future exit date as new rows, with flag R.
                    .Item("dSchemeExit") = "2079-06-06"
                    .Item("tSchemeStatus") = "Active"
                    .Item("tFlag1") = "R"
                    .Item("tLogDate") = Now()
                    .Item("tLogUser") = My.User.Name
                End With
            End If
        Next
        ' The entry is a name and a count separated by a pipe.
        xDic.Add("DependantsRestored|" & xReRegistered.Count)

        xViewCtr = 0

        xSQL = "Select * from tblMemDetails"
        Dim xCmd4 As New SqlDataAdapter(xSQL, xConnection)
        xCmd3.Fill(xDs, "RawDependants1")

        For xViewCtr = 0 To xRejoin.Count - 1
            Dim Rows As DataRow
            Dim xSplit As Object = xRejoin(xViewCtr).ToString.Split("|")

            Rows = xDs.Tables("RawDependants1").NewRow
            ' Positions in this list are 4 less than the import columns: 0 is the member number, 1
            ' the dependant number, and 20 is passed with the member number to FindMemberID.
            Rows("FK_MemberID") = FindMemberID(xSplit(0), xSplit(20))
            Rows("nDepId") = xSplit(1)
            Dim xMemType As String = "Unknown"
            ' Codes H, S and D become Main, Spouse and Dependant; any other code is stored as
            ' Unknown.
            If xSplit(12) = "H" Then xMemType = "Main"
            If xSplit(12) = "S" Then xMemType = "Spouse"
            If xSplit(12) = "D" Then xMemType = "Dependant"
            Rows("tMemType") = xMemType
            Rows("tSurname") = StrConv(xSplit(6), VbStrConv.ProperCase)
            Dim xNames As String = Trim(StrConv(xSplit(4), VbStrConv.ProperCase) & " " & StrConv(xSplit(5), VbStrConv.ProperCase))
            ' Names over 32 characters keep only the first part. E.g. a 9-letter first part, a
            ' space and a 23-letter second part make 33, so only the first part is stored.
            If xNames.Length > 32 Then
                xNames = Trim(StrConv(xSplit(4), VbStrConv.ProperCase))
            End If
            Rows("tNames") = xNames
            Rows("tInitials") = xSplit(8)
            Rows("dDOB") = xSplit(7)
            Rows("tSchemeStatus") = "Active"
            Rows("dSchemeJoin") = xSplit(18)
            Rows("dSchemeBen") = xSplit(15)
            Rows("dSchemeExit") = "2079-06-06"
            Rows("tIDNo") = xSplit(9)
            Rows("tLogDate") = Now()
            Rows("tLogUser") = My.User.Name
            xDs.Tables("RawDependants1").Rows.Add(Rows)
        Next

        Form1.Form1_ProbarLbl1.Text = "Updating database with new and resigned dependants...."
        Form1.Form1_ProbarLbl1.Refresh()
        Form1.Form1_ProbarLbl2.Text = xNew.Count & " dependants added"
        Form1.Form1_ProbarLbl2.Refresh()

        Dim xCmc As New SqlClient.SqlCommandBuilder(xCmd3)
        Dim xCmc1 As New SqlClient.SqlCommandBuilder(xCmd4)
        ' The modified RawDependants rows (removals and reinstatements) are written before the new
        ' rows added to RawDependants1. The command builders supply the UPDATE and INSERT
        ' statements from each adapter's SELECT.
        xCmd3.Update(xDs, "RawDependants")
        xCmd4.Update(xDs, "RawDependants1")
        If Auto Then
            Console.WriteLine("New and Removed dependants " & xNew.Count)
            xDic.Add("NewRemovedDependants|" & xNew.Count)
        End If


    End Sub

End Class
