' Compares imported main-member rows in a staging table with the current member-scheme rows stored
' for one fund, and writes any changed member number, name or fifth-column value back to the
' database. Both tables are loaded into one DataSet over the same connection. Two filtered, sorted
' views then pair the rows by position, so their counts must match before anything is edited.
' Three lookup helpers each open their own connection and return a key string, a member id or a
' dependant id.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Linq
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports RenleFen.StringHandlerAlphaPlus
Partial Public Class RENMEZAImports

    ''' <summary>
    ''' Rows are paired by index: the r-th import row is matched with the r-th stored row. Results
    ''' are only right if both sorts give the same member order. Auto only turns on the console and
    ''' xDic reporting at the end.
    ''' </summary>
    Public Shared Sub Check5MemSchemeNameChanges(xFund As String, xFileName As String, Optional Auto As Boolean = False)
        Dim xDs As New DataSet

        Dim xDv1, xDv2 As DataView
        Dim r As Integer

        Dim xCmd As String = "Select * from tmpMemberList"
        Dim da As SqlDataAdapter
        Dim da1 As SqlDataAdapter

        Dim cb2 As SqlCommandBuilder

        Dim con As New SqlConnection(My.Settings.conClaims)
        Dim xList As String = con.ConnectionString
        ' On one named machine, the server placeholder in the connection string is replaced before
        ' any query runs.
        If My.Computer.Name.ToUpper = "TELDERIXSERVER" Then
            xList = con.ConnectionString.Replace("DATABASESERVER", "TelderixServer")
        End If
        con.ConnectionString = xList

        Dim RowCount As Integer
        Dim xMainMembers As Integer


        ' Fill opens the closed connection itself and closes it again afterwards.
        da = New SqlDataAdapter(xCmd, con)
        da.Fill(xDs, "tmpImport")

        RowCount = xDs.Tables("tmpImport").Rows.Count

        xCmd = "Select * FROM tblMemScheme Where tFund = @Fund and tblMemScheme.tStatus = 'Cur'"
        da1 = New SqlDataAdapter(xCmd, con)
        ' A Nothing fund is sent as an empty string rather than as a null parameter.
        da1.SelectCommand.Parameters.AddWithValue("@Fund", If(xFund, ""))
        da1.Fill(xDs, "CurrentMembers")
        xMainMembers = xDs.Tables("currentmembers").Rows.Count
        ' Import rows are limited to main members (Dependant Type 'H') that have a fund number.
        ' Stored rows whose tMemNumber is '8' are left out.
        xDv1 = New DataView(xDs.Tables("tmpImport"), "[Dependant Type] = 'H' AND Len([Fund Number]) > 0", "[FundNumber],[Membership Number] Desc", DataViewRowState.CurrentRows)
        xDv2 = New DataView(xDs.Tables("CurrentMembers"), "tMemNumber <> '8'", " FK_SchemeID, [tMemNumber] Desc", DataViewRowState.CurrentRows)

        ' For example, 120 import rows against 118 stored rows shows the message, clears
        ' xMemberLoadContinue and leaves without changes. When there are no stored rows, this
        ' check is skipped and the next line exits.
        If xDv1.Count <> xDv2.Count And xDv2.Count > 0 Then
            MsgBox("Main Member Rows are not in balance - Quiting" & vbCrLf & "Import Members = " & xDv1.Count & vbCrLf & "iTooth Members = " & xDv2.Count)
            xMemberLoadContinue = False
            con.Close()
            xDs.Dispose()
            xDv1.Dispose()
            xDv2.Dispose()
            GC.Collect()
            Exit Sub
        End If
        ' With no stored main members there is nothing to compare.
        If xDv2.Count = 0 Then Exit Sub

        Dim r2 As Integer
        Dim xDv21, xDv22 As DataRowView
        Dim x1 As String
        For r = 0 To xDv1.Count - 1
            xDv21 = xDv2.Item(r)
            xDv22 = xDv1.Item(r)
            ' Columns 8 and 9 are upper-cased and joined into a full name. For example, "ANNE" and
            ' "SMITH" give "ANNE SMITH", which matches a stored "Anne Smith". Column 5 is compared
            ' to column 12 without any case folding.
            x1 = Trim(xDv22.Item(8).ToString.ToUpper & " " & xDv22.Item(9).ToString.ToUpper)
            If (xDv21.Item(3).ToString.ToUpper = xDv22.Item(10).ToString.ToUpper And Trim(xDv21.Item(4).ToString.ToUpper) = x1 And xDv21.Item(5) = xDv22.Item(12)) Then
                Continue For
            Else
                ' Any difference overwrites all three fields in proper case and stamps the log
                ' date and import file. Edits made through the DataRowView mark the underlying row
                ' Modified, so Update sends it.
                xDv21.Item(3) = StrConv(xDv22.Item(10), vbProperCase)
                xDv21.Item(4) = StrConv(xDv22.Item(8), vbProperCase) _
                & " " & StrConv(xDv22.Item(9), vbProperCase)
                xDv21.Item(5) = xDv22.Item(12)
                xDv21.Item("dLogDate") = Now()
                If xDv21.Item("txtImportFile").ToString.Length > 280 Then
                    Dim xItem As String = xDv21.Item("txtImportFile").ToString.Substring(0, 280)
                End If
                xDv21.Item("txtImportFile") = xFileName & " - Changed"
                r2 += 1
            End If
        Next

        ' The builder derives the UPDATE from da1's select; only modified rows are written. r2
        ' counts those rows.
        cb2 = New SqlCommandBuilder(da1)
        da1.Update(xDs, "CurrentMembers")
        If Auto = True Then
            Console.WriteLine("Main Members Changed " & r2)
            ' The count is stored as a "MainMembersChanged|n" entry.
            xDic.Add("MainMembersChanged|" & r2)
        End If


    End Sub

    ''' <summary>
    ''' Returns "member|scheme" from the first current row, or "" when none match. If
    ''' GetSqlConnection fails, a message box is shown and the query still runs on the unchanged
    ''' connection string.
    ''' </summary>
    Private Shared Function FindMemberScheme(xMemberNo As Integer, xSchemeID As Integer) As String
        Try
            Dim iTooth As New SqlConnection(My.Settings.conClaims)
            Try
                iTooth.ConnectionString = GetSqlConnection(iTooth.ConnectionString)

            Catch ex As Exception
                MsgBox("OOOOOPs " & ex.ToString)
            End Try

            Dim iToothDs As New DataSet
            Dim xcmd1 As String = "Select tMemNumber, FK_SchemeID from tblMemScheme where tMemNumber = '" & xMemberNo & "' and tStatus='Cur' and FK_SchemeID = " & xSchemeID
            Dim iToothDa As New SqlDataAdapter(xcmd1, iTooth)
            Dim iToothCb As New SqlCommandBuilder(iToothDa)
            iToothDa.Fill(iToothDs)

            If iToothDs.Tables(0).Rows.Count > 0 Then
                Return iToothDs.Tables(0).Rows(0).Item("tMemNumber") & "|" & iToothDs.Tables(0).Rows(0).Item("FK_SchemeID")
            Else
                Return ""
            End If


        Catch ex As Exception
            Console.Write(ex.ToString)
            ' Errors are written to the console and thrown again to the caller.
            Throw ex
        End Try

    End Function


    ''' <summary>
    ''' Returns the id of the first current row for this member and scheme, or 0 when none match.
    ''' </summary>
    Private Shared Function FindMemberID(xMemberNo As Integer, xSchemeID As Integer) As Integer
        Dim iTooth As New SqlConnection(My.Settings.conClaims)
        iTooth.ConnectionString = GetSqlConnection(iTooth.ConnectionString)

        Dim iToothDs As New DataSet
        Dim ReturnStr As String = "'X'"
        Dim xcmd1 As String = "Select id from tblMemScheme where tMemNumber = '" & xMemberNo & "' and tStatus='Cur' and FK_SchemeID = " & xSchemeID
        Dim iToothDa As New SqlDataAdapter(xcmd1, iTooth)
        Dim iToothCb As New SqlCommandBuilder(iToothDa)
        iToothDa.Fill(iToothDs)
        iTooth.Close()

        If iToothDs.Tables(0).Rows.Count > 0 Then
            Return iToothDs.Tables(0).Rows(0).Item("id")
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the dependant row id for this member and dependant number, or 0 when none match. A
    ''' Nothing dependant number is sent as an empty string.
    ''' </summary>
    Private Shared Function FindDependantID(xMemberID As Integer, xDepNo As String) As Integer
        Dim iTooth As New SqlConnection(My.Settings.conClaims)
        iTooth.ConnectionString = GetSqlConnection(iTooth.ConnectionString)

        Dim iToothDs As New DataSet
        Dim ReturnStr As String = "'X'"
        Dim xcmd1 As String = "Select id from tblMemDetails where FK_MemberID = '" & xMemberID & "' and nDepId = @DepNo"
        Dim iToothDa As New SqlDataAdapter(xcmd1, iTooth)
        iToothDa.SelectCommand.Parameters.AddWithValue("@DepNo", If(xDepNo, ""))
        Dim iToothCb As New SqlCommandBuilder(iToothDa)
        iToothDa.Fill(iToothDs)
        iTooth.Close()

        If iToothDs.Tables(0).Rows.Count > 0 Then
            Return iToothDs.Tables(0).Rows(0).Item("id")
        Else
            Return 0
        End If
    End Function

End Class
