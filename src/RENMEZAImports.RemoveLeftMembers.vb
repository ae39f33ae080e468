' Marks members who have left a scheme as no longer active in the claims database. It reads the
' LEFT SCHEME rows from tmpMemberList, ordered by membership and dependant number. For each row it
' looks up the member's current tblMemScheme record, then the matching active tblMemDetails
' dependant row. Marked rows gather in one DataSet table, and a single batch update at the end
' writes them back. The Auto flag chooses whether progress and results go to Form1 or to the
' console.
Imports System
Imports System.IO
Imports ClaimsData
Imports System.Data.SqlClient
Imports ITooth_Reports


Partial Public Class RENMEZAImports
    REM Comparing the pick up file and existing members in the db


    Public Shared Sub RemoveLeftMembers(ByVal xFile As String, ByVal xFund As String, Optional ByVal Auto As Boolean = False)

        ' The path is split on backslashes so its last piece, the file name, can be shown in the
        ' progress label.
        Dim xDelFile As Object = xFile.Split("\")
        Dim xds As DataSet = New DataSet()
        Dim xBSql As String = "Select * from tmpMemberList where status = 'LEFT SCHEME' " & _
                              "Order By [Membership Number], [Dependant Number]"
        ' This query is filled before the loop so tblMemDetails already has its columns, and every
        ' later fill appends rows to the same table.
        Dim xDCSql As String = "Select * from tblMemDetails where fk_MemberID = 0"
        Dim xConn As New SqlClient.SqlConnection(My.Settings.conClaims)
        Dim xConString As String = xConn.ConnectionString

        ' On the machine named OFFICESERVER, the server name in the connection string is swapped
        ' before any adapter uses the connection.
        If My.Computer.Name.ToUpper = "OFFICESERVER" Then
            xConString = xConn.ConnectionString.Replace("DATABASESERVER", "officeserver.example")
        End If

        xConn.ConnectionString = xConString

        Dim xBAdap As New SqlClient.SqlDataAdapter(xBSql, xConn)

        Dim xDCAdap As New SqlClient.SqlDataAdapter(xDCSql, xConn)

        xBAdap.Fill(xds, "tmpImport")
        xDCAdap.Fill(xds, "tblMemDetails")

        Dim i As Integer
        Dim xCount As Integer = xds.Tables("tmpImport").Rows.Count

        If Auto = False Then
            Form1.From1_ProgBar.Minimum = 0
            ' The bar moves once per import row, so it ends one step short of its maximum.
            Form1.From1_ProgBar.Maximum = xCount + 1
            Form1.From1_ProgBar.Value = 0

            Form1.Form1_ProbarLbl1.Text = "Removing members leaving the scheme " & xDelFile(xDelFile.length - 1)
            Form1.Form1_ProbarLbl1.Refresh()
            Form1.Form1_ProbarLbl2.Text = "...."
            Form1.Form1_ProbarLbl2.Refresh()
        Else
            Console.WriteLine("Removing members leaving the scheme ")
        End If

        Dim xDep As Integer
        Dim xSelSQL As String
        Dim xMemCount As Integer
        Dim xDepCount As Object
        Dim xDelCount As Integer
        Dim xMemNumb As String
        Dim xFundNumb As Integer
        Dim xDepType As String
        Dim xDepNumb As String


        For i = 0 To xCount - 1

            xMemNumb = xds.Tables("tmpImport").Rows(i)("Membership Number")
            xFundNumb = xds.Tables("tmpImport").Rows(i)("Fund Number")
            xDepType = xds.Tables("tmpImport").Rows(i)("Dependant Type")
            xDepNumb = xds.Tables("tmpImport").Rows(i)("Dependant Number")

            ' The adapter that loaded the import rows is reused for this lookup. The member number
            ' is passed as a parameter, while the fund number is joined into the text.
            xSelSQL = "Select * from tblMemScheme where tMemNumber = @MemNumb and FK_SchemeID = " _
            & xFundNumb & " and tStatus = 'Cur'"
            xBAdap.SelectCommand.CommandText = xSelSQL
            xBAdap.SelectCommand.Parameters.Clear()
            xBAdap.SelectCommand.Parameters.AddWithValue("@MemNumb", xMemNumb)
            xBAdap.Fill(xds, "tblMemScheme")

            ' tblMemScheme is cleared at the end of each pass, so it holds only this member's
            ' rows. The id of its last row is used, or 0 when no row matches.
            xMemCount = xds.Tables("tblMemScheme").Rows.Count - 1

            If xds.Tables("tblMemScheme").Rows.Count = 0 Then
                xDep = 0
            Else
                xDep = xds.Tables("tblMemScheme").Rows(xMemCount)("id")
            End If

            xDCSql = "Select * from tblMemDetails where FK_MemberID = " & xDep & " and nDepID = @DepNumb" & _
            " and tSchemeStatus = 'Active' Order by nDepID"
            xDCAdap.SelectCommand.CommandText = xDCSql
            xDCAdap.SelectCommand.Parameters.Clear()
            xDCAdap.SelectCommand.Parameters.AddWithValue("@DepNumb", xDepNumb)
            xDCAdap.Fill(xds, "tblMemDetails")

            ' tblMemDetails is never cleared, so this is the running total of rows loaded so far,
            ' and the newest row sits at index total minus one.
            xDepCount = xds.Tables("tblMemDetails").Rows.Count


            ' xDelCount keeps the total from the last marking, so a row is marked only when this
            ' pass added rows. For example, totals of 1, 1 and 3 mark index 0, skip the second
            ' pass, then mark index 2. When one pass adds several rows, only the last is marked.
            If xDepCount > 0 And xDepCount > xDelCount Then
                xds.Tables("tblMemDetails").Rows(xDepCount - 1)("tSchemeStatus") = "Left"
                xds.Tables("tblMemDetails").Rows(xDepCount - 1)("tFlag1") = "X"
                ' The exit date is only set when the off date holds a date.
                If IsDate(xds.Tables("tmpImport").Rows(i)("Dependant Off Date")) Then
                    xds.Tables("tblMemDetails").Rows(xDepCount - 1)("dSchemeExit") = CDate(xds.Tables("tmpImport").Rows(i)("Dependant Off Date"))
                End If
                xds.Tables("tblMemDetails").Rows(xDepCount - 1)("tLogDate") = Now()
                xds.Tables("tblMemDetails").Rows(xDepCount - 1)("tLogUser") = My.User.Name

                xDelCount = xDepCount
            End If


            If Auto = False Then
                Form1.From1_ProgBar.Value = Form1.From1_ProgBar.Value + 1
            End If

            xds.Tables("tblMemScheme").Clear()
        Next

        Try
            ' The builder derives update commands from the adapter's last select text, and Update
            ' writes back only the rows changed in the loop.
            Dim xCB As New SqlClient.SqlCommandBuilder(xDCAdap)
            xDCAdap.Update(xds, "tblMemDetails")

        Catch ex As Exception
            If Auto = False Then
                MsgBox(ex.Message)
            Else
                Console.WriteLine(ex.Message)
            End If
            ' If the update fails, the reported count drops to 0.
            xDelCount = 0
        End Try

        If Auto = False Then
            ' The number shown is the running row total at the last marking.
            Form1.Form1_ProbarLbl2.Text = xDelCount & " dependants deleted"
            Form1.Form1_ProbarLbl2.Refresh()
        Else
            Console.WriteLine(xDelCount & " dependants deleted")
            ' Auto runs also record the total in xDic as "Deleted|" followed by the number.
            xDic.Add("Deleted|" & xDelCount)
        End If

        xConn.Close()
        xds.Dispose()

    End Sub

End Class
