' Helper routines for an EDI claims import: they turn text dates into Date values, look up
' mapping, sequence, batch, member and dependant values in SQL Server, detect duplicate claim
' lines, and check files and digit strings. Each database function builds its own connection from
' a stored connection string (conSTR or conClaims), runs one query or a short chain of them, and
' returns a single value, with 0 or an empty string when nothing matches. The functions share no
' state beyond those settings, so callers may use them in any order. Database errors reach the
' caller everywhere except bdQuickFind, which shows them in a message box.
Imports System.Data
Imports System.Data.SqlClient
Imports System
Imports System.Globalization
Imports System.IO                        'For working with files
Imports System.Text                      'For encoding of files
Imports System.Diagnostics               'Allows programme to run other programmes
Imports System.IO.UnmanagedMemoryStream
Imports iToothSharedCode
Imports System.Security.AccessControl

Module EDIFunctions
    Const q As String = "'" 'Single Quotes
    ''' <summary>
    ''' Reads xDate by fixed positions: characters 0–3 are the year, 4–5 the month and 6–7 the day,
    ''' and code 203 also takes hour and minute from 8–11. xType is compared with numbers, so "102"
    ''' and "203" select the branches and any other code gives Date.MinValue. The return type is
    ''' undeclared, so callers receive a Date boxed as Object.
    ''' </summary>
    Public Function ConvertDate(ByVal xDate As String, ByVal xType As String)
        Dim newdate As Date
        Select Case xType
            Case 102
                xDate = xDate.Substring(0, 4) & "/" & xDate.Substring(4, 2) & "/" & xDate.Substring(6, 2)
                ' The parsed value becomes short-date text and is then converted back to a Date,
                ' so any time part is dropped and the text is read again under the current
                ' culture.
                newdate = Date.Parse(xDate).ToShortDateString

            Case 203
                xDate = xDate.Substring(0, 4) & "/" & xDate.Substring(4, 2) & "/" & xDate.Substring(6, 2) & " " & _
                        xDate.Substring(8, 2) & ":" & xDate.Substring(10, 2)
                ' The hour and minute are parsed but then lost through ToShortDateString, so code
                ' 203 also returns midnight.
                newdate = Date.Parse(xDate).ToShortDateString
            Case Else
                newdate = Date.MinValue.ToShortDateString
        End Select
        Return newdate

    End Function
    Function GetSystemDateFormat() As String
        'Get the Regional Settings for the system
        Dim SystemDateFormat As String = String.Empty

        ' Month parses the ambiguous text "01-02-03" under the current regional settings: month 1
        ' means month-first and month 2 means day-first. Any other result leaves the return value
        ' empty.
        If Month("01-02-03") = 1 Then
            SystemDateFormat = "MM/dd/yyyy"
        ElseIf Month("01-02-03") = 2 Then
            SystemDateFormat = "dd/MM/yyyy"
        End If
        Return SystemDateFormat
    End Function

    ''' <summary>
    ''' Returns txtLogField from the first mapping row that matches both segment and qualifier, or
    ''' "" when none matches. A Nothing argument is sent as "", so it only matches rows stored with
    ''' an empty value.
    ''' </summary>
    Function GetQuailifiedField(ByVal xQual As String, ByVal xSeg As String)
        Dim sqlConnection As SqlClient.SqlConnection
        Dim adp As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim cmdb As SqlClient.SqlCommandBuilder
        Dim strSQL As String
        sqlConnection = New SqlClient.SqlConnection(My.Settings.conSTR)
        ds = New DataSet
        strSQL = "Select txtLogField from tblQualiMapping where txtSegment = @Seg and txtQualifier = @Qual"
        adp = New SqlClient.SqlDataAdapter(strSQL, sqlConnection)
        adp.SelectCommand.Parameters.AddWithValue("@Seg", If(xSeg, ""))
        adp.SelectCommand.Parameters.AddWithValue("@Qual", If(xQual, ""))
        cmdb = New SqlClient.SqlCommandBuilder(adp)
        ' Fill opens and closes the connection by itself, so no explicit Open is needed before
        ' this call.
        adp.Fill(ds)
        Dim xfield As String = ""
        If ds.Tables(0).Rows.Count > 0 Then
            xfield = ds.Tables(0).Rows(0).Item("txtLogField")
        Else
            xfield = ""
        End If
        sqlConnection.Close()
        ds.Clear()
        Return xfield
    End Function

    Function GetLastID() As Long
        Dim sqlConnection As SqlClient.SqlConnection
        Dim adp As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim cmdb As SqlClient.SqlCommandBuilder
        Dim strSQL As String
        'Get last ID (unimportant)
        sqlConnection = New SqlClient.SqlConnection(My.Settings.conSTR)
        ds = New DataSet
        strSQL = "Select MAX(id) as LastID from EDIClaimInput"
        adp = New SqlClient.SqlDataAdapter(strSQL, sqlConnection)
        cmdb = New SqlClient.SqlCommandBuilder(adp)
        adp.Fill(ds, "LastID")
        ' MAX over an empty table returns NULL, which is taken as 0.
        Dim xx As Integer = If(IsDBNull(ds.Tables("LastID").Rows(0).Item("LastID")), 0, ds.Tables("LastID").Rows(0).Item("LastID"))
        ds.Dispose()
        Return xx
    End Function

    ''' <summary>
    ''' Builds a lookup on xTable, keyed on xField (and on xField1 when it is given), and returns
    ''' the first matching row's selected columns joined with "|". An example: xField and yField set
    ''' with the others left out choose mode 2, and a row holding A1 and Widget returns "A1|Widget".
    ''' Field and table names go into the SQL text as identifiers, and only the two values are
    ''' parameters.
    ''' </summary>
    Function bdQuickFind(ByVal xConStr As String, ByVal xField As String, ByVal xValue As String, ByVal xTable As String, _
                            Optional ByVal xField1 As String = "", Optional ByVal xValue1 As String = "", Optional ByVal yField As String = Nothing, Optional ByVal yField1 As String = Nothing) As String
        Dim myReturnedValue As String = Nothing
        Dim myReturnedValue1 As String = Nothing
        Dim QuickReturnedValue As String = Nothing
        Dim sqlConnection As Object = New SqlClient.SqlConnection(xConStr)
        Try

            sqlConnection.Open()
            Dim sqlCmd As Object = New SqlCommand
            ' In VB, "" = Nothing is True, so the default "" for xField1 counts as absent. Each
            ' mode test runs in turn, and a later match replaces the command built by an earlier
            ' one. xField must have at least two characters.
            If Len(xField) > 1 And xField1 = Nothing And yField = Nothing And yField1 = Nothing Then
                sqlCmd = New SqlClient.SqlCommand("Select " & xField & " from " & xTable & " Where " & xField & " = @Value", sqlConnection)
                myReturnedValue = 1
            End If
            If Len(xField) > 1 And xField1 = Nothing And Len(yField) > 0 And yField1 = Nothing Then
                sqlCmd = New SqlClient.SqlCommand("Select " & xField & ", " & yField & " from " & xTable & " Where " & xField & " = @Value", sqlConnection)
                myReturnedValue = 2
            End If
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And yField = Nothing Then
                sqlCmd = New SqlClient.SqlCommand("Select " & xField & ", " & xField1 & " from " & xTable & " Where(" & xField & " = @Value And " & xField1 & " = @Value1)", sqlConnection)
                myReturnedValue = 3
            End If
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And Len(yField) > 0 Then
                sqlCmd = New SqlClient.SqlCommand("Select " & xField & ", " & xField1 & ", " & yField & " from " & xTable & " Where(" & xField & " = @Value And " & xField1 & " = @Value1)", sqlConnection)
                myReturnedValue = 4
            End If
            If Len(xField) > 1 And Len(xField1) > 1 And Len(yField1) > 0 And Len(yField) > 0 Then
                sqlCmd = New SqlClient.SqlCommand("Select " & xField & ", " & xField1 & ", " & yField & ", " & yField1 & " from " & xTable & " Where(" & xField & " = @Value And " & xField1 & " = @Value1)", sqlConnection)
                myReturnedValue = 5
            End If
            ' When no test matches (for example yField1 given without yField), sqlCmd stays an
            ' unconnected command. ExecuteReader then throws, the message box below appears, and
            ' the function returns Nothing.
            If Len(xField) > 1 And Len(xField1) = 0 And Len(yField1) > 0 And Len(yField) > 0 Then
                sqlCmd = New SqlClient.SqlCommand("Select " & xField & ", " & yField & ", " & yField1 & " from " & xTable & " Where(" & xField & " = @Value)", sqlConnection)
                myReturnedValue = 6
            End If
            ' Both parameters are always added. A query that never names @Value1 simply ignores
            ' it.
            sqlCmd.Parameters.AddWithValue("@Value", If(xValue, ""))
            sqlCmd.Parameters.AddWithValue("@Value1", If(xValue1, ""))
            Dim dr As Object = sqlCmd.ExecuteReader
            If dr.hasrows = True Then
                ' The loop body always returns, so only the first row is ever read.
                ' myReturnedValue holds the mode as text, and Select Case matches it against the
                ' numbers 1 to 6.
                While dr.read = True
                    Select Case myReturnedValue
                        Case 1
                            myReturnedValue1 = dr.item(xField)
                        Case 2
                            myReturnedValue1 = dr.item(xField) & "|" & dr.item(yField)
                        Case 3
                            myReturnedValue1 = dr.item(xField) & "|" & dr.item(xField1)
                        Case 4
                            myReturnedValue1 = dr.item(xField) & "|" & dr.item(xField1) & "|" & dr.item(yField)
                        Case 5
                            myReturnedValue1 = dr.item(xField) & "|" & dr.item(xField1) & "|" & dr.item(yField) & "|" & dr.item(yField1)
                        Case 6
                            myReturnedValue1 = dr.item(xField) & "|" & dr.item(yField) & "|" & dr.item(yField1)
                    End Select


                    dr.close()
                    sqlConnection.Close()
                    Return myReturnedValue1
                End While
            Else
                dr.Close()
                sqlConnection.Close()
                Return String.Empty
            End If

            dr.Close()
            sqlConnection.Close()
        Catch ex As Exception
            MsgBox("Problem finding - " & xField & " - " & ex.ToString)
        Finally
            sqlConnection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the highest intSeqNo logged so far, or 0 when none exists. The fixed cutoff date in
    ''' the code picks which query runs: up to that date the maximum is taken per file date, and
    ''' after it the maximum is taken per file type across every date from the cutoff onward.
    ''' </summary>
    Function GetFileSeq(ByVal xDate As String, ByVal xFileType As String) As Integer
        Dim sqlConnection As Object = New SqlClient.SqlConnection(My.Settings.conSTR)
        Try
            sqlConnection.Open()
            Dim sqlCmd As Object = New SqlCommand
            If Now <= CDate("1-Aug-2011") Then
                sqlCmd = New SqlClient.SqlCommand("Select Max(intSeqNo) AS SeqNo from tblEDIOutputLog Where dFileDate = @FileDate", sqlConnection)
            Else
                sqlCmd = New SqlClient.SqlCommand("Select Max(intSeqNo) AS SeqNo from tblEDIOutputLog Where dFileDate >= '01-Aug-2011' AND txtFileType = @FileType", sqlConnection)
            End If
            ' Both parameters are always supplied, because the query that runs does not depend on
            ' which arguments the caller has.
            sqlCmd.Parameters.AddWithValue("@FileDate", If(xDate, ""))
            sqlCmd.Parameters.AddWithValue("@FileType", If(xFileType, ""))

            Dim dr As Object = sqlCmd.ExecuteReader
            If dr.hasrows = True Then
                While dr.read = True
                    ' MAX over no rows gives a NULL row rather than no row, so both this check and
                    ' the empty-reader branch return 0. Exceptions propagate.
                    If IsDBNull(dr.item("SeqNo")) Then
                        Return 0
                    Else
                        Return dr.Item("SeqNo")
                    End If
                End While
            Else
                Return 0
            End If
        Finally
            sqlConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Tries to open the file for reading with no sharing allowed. Only an IOException, such as a
    ''' sharing violation, makes the result True. OpenOrCreate creates an empty file when the path
    ''' does not exist, and other exceptions, such as access denied, reach the caller.
    ''' </summary>
    Function IsFileOpen(ByVal xFileName As String) As Boolean
        IsFileOpen = False
        Try
            Dim myfs As System.IO.FileStream = System.IO.File.Open _
                (xFileName, FileMode.OpenOrCreate, FileAccess.Read, FileShare.None)
            myfs.Close()
        Catch myio As IOException
            IsFileOpen = True
            myio = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the highest nBatchNo recorded for the current calendar year, or 0 when that year has
    ''' no batches. The year goes into the SQL text as an integer literal.
    ''' </summary>
    Function GetNextBatch() As Integer
        Dim sqlConnection As Object = New SqlClient.SqlConnection(My.Settings.conClaims)

        Try
            sqlConnection.Open()
            Dim sqlCmd As Object = New SqlCommand

            sqlCmd = New SqlClient.SqlCommand("Select Max(nBatchNo) AS MaxBatch from tblBatchSummary " & _
                                              "Where nBatchYear = " & CDate(DateTime.Today).Year, sqlConnection)

            Dim dr As Object = sqlCmd.ExecuteReader
            If dr.hasrows = True Then
                While dr.read = True
                    If IsDBNull(dr.item("MaxBatch")) Then
                        Return 0
                    Else
                        Return dr.Item("MaxBatch")
                    End If
                End While
            Else
                Return 0
            End If
        Finally
            sqlConnection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns nDepID for a member and date of birth. Rows with an 'Active' scheme status are tried
    ''' first, newest MemberDetailsID first, and all statuses are searched only when that finds
    ''' nothing.
    ''' </summary>
    Public Function FindDepOnDOB(ByVal xDate As String, ByVal xMemberNo As String)

        Dim strField As String = String.Empty
        Dim strSQL As String = String.Empty
        Dim sqlConnection As SqlClient.SqlConnection
        Dim adp As SqlClient.SqlDataAdapter
        Dim ds As DataSet

        strSQL = "Select tMemNumber, dDOB, nDepID from lstMemberDependant Where(tMemNumber = @MemNumber And dDOB = @DOB) and tschemeStatus = 'Active' order by MemberDetailsID desc "
        sqlConnection = New SqlClient.SqlConnection(My.Settings.conClaims)
        adp = New SqlClient.SqlDataAdapter(strSQL, sqlConnection)
        adp.SelectCommand.Parameters.AddWithValue("@MemNumber", If(xMemberNo, ""))
        adp.SelectCommand.Parameters.AddWithValue("@DOB", If(xDate, ""))
        ds = New DataSet
        adp.Fill(ds, "lstMemberDependant")
        If ds.Tables(0).Rows.Count > 0 Then
            strField = ds.Tables(0).Rows(0).Item(2)
        Else
            strField = String.Empty
        End If

        If String.IsNullOrEmpty(strField) = True Then
            ' This second Fill goes into the same DataTable. It runs only when the first query
            ' found no rows (or an empty nDepID), so Tables(0) then holds the fallback query's
            ' results.
            strSQL = "Select tMemNumber, dDOB, nDepID from lstMemberDependant Where(tMemNumber = @MemNumber And dDOB = @DOB) order by MemberDetailsID desc "
            adp.SelectCommand.CommandText = strSQL
            adp.Fill(ds, "lstMemberDependant")
            If ds.Tables(0).Rows.Count > 0 Then
                strField = ds.Tables(0).Rows(0).Item(2)
            Else
                strField = String.Empty
            End If

        End If
        sqlConnection.Close()
        Return strField

    End Function

    ''' <summary>
    ''' Returns the id of the first tblMemScheme row for the member whose tStatus is NULL or 'X', or
    ''' 0 when there is none.
    ''' </summary>
    Function GetMemberID(ByVal xMemberNo As String)
        Dim sqlConnection As SqlClient.SqlConnection
        Dim adp As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim cmdb As SqlClient.SqlCommandBuilder
        Dim strSQL As String
        sqlConnection = New SqlClient.SqlConnection(My.Settings.conClaims)
        ds = New DataSet
        Dim xx As String = "'X'"
        ' IsNull with the quoted 'X' on both sides makes a NULL status compare equal, so NULL and
        ' 'X' rows both match.
        strSQL = "Select id from tblMemScheme where tMemNumber = @MemNumber and IsNull(tStatus," & xx & ") = " & xx
        adp = New SqlClient.SqlDataAdapter(strSQL, sqlConnection)
        adp.SelectCommand.Parameters.AddWithValue("@MemNumber", If(xMemberNo, ""))
        cmdb = New SqlClient.SqlCommandBuilder(adp)
        adp.Fill(ds)
        Dim zz As Integer
        If ds.Tables(0).Rows.Count > 0 Then
            zz = ds.Tables(0).Rows(0).Item("id")
            ds.Dispose()
            Return zz
        End If
        Return 0
    End Function


    ''' <summary>
    ''' Looks for an existing claim line that matches the one being imported and reports how close
    ''' the match is: 9 for an exact match in lstClaimHeaderDetails including practice, 8 in
    ''' tblClaimHeaderDetails ignoring practice, 7 when units and amount also differ, and 0 for no
    ''' match. The codes come back as text because the function returns String.
    ''' </summary>
    Public Function CheckDup(ByVal xMember As String, ByVal xPractice As String, ByVal xDep As String, _
                            ByVal xServiceDT As Date, ByVal xTariff As String, ByVal xqty As Decimal, ByVal xAmt As Decimal, Optional ByVal xToothNo As String = "") As String
        '7 = Member/Practice/Dep/Date/tariff/
        '8 = Member/Practice/Dep/Date/tariff/tooth/units/amount
        '9 = Member/Practice/Dep/Date/tariff/tooth/units/amount/PRAC
        Dim strSQL As String
        Dim xSQL1 As String = String.Empty
        Dim sqlConnection As SqlClient.SqlConnection
        Dim adp As SqlClient.SqlDataAdapter
        Dim intRows As Integer
        Dim ds As DataSet


        ' An empty tooth number only matches lines whose tToothNo is NULL or blank, so a line with
        ' a tooth never matches one without.
        If String.IsNullOrEmpty(xToothNo) = True Then
            xSQL1 = " AND (tToothNo is Null or tToothNo = '')"
        Else
            xSQL1 = " And tToothNo = @ToothNo"
        End If
        Dim dateFormat As String = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
        Dim xFormat As Integer = 103
        ' CStr below formats the service date with the current culture, so the SQL Convert style
        ' must match it. A short pattern starting with "M", such as M/d/yyyy, selects 101 (month
        ' first), and any other pattern selects 103 (day first).
        If dateFormat.ToLower.StartsWith("m") Then
            xFormat = 101
        End If
        Dim cSQL As String = " Where dServIn = Convert(DateTime,@ServDate," & xFormat & _
                             ") And tMemberNo = @Member And tDepNo = @Dep AND tPracticeNo = @Practice AND tTariffCode = @Tariff" & _
                             " and nUnits = @Qty and tLineAmt = @Amt" & xSQL1
        strSQL = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from lstClaimHeaderDetails " & cSQL
        sqlConnection = New SqlClient.SqlConnection(My.Settings.conClaims)
        ds = New DataSet
        adp = New SqlClient.SqlDataAdapter(strSQL, sqlConnection)
        adp.SelectCommand.Parameters.AddWithValue("@ServDate", CStr(xServiceDT))
        adp.SelectCommand.Parameters.AddWithValue("@Member", If(xMember, ""))
        adp.SelectCommand.Parameters.AddWithValue("@Dep", If(xDep, ""))
        adp.SelectCommand.Parameters.AddWithValue("@Practice", If(xPractice, ""))
        adp.SelectCommand.Parameters.AddWithValue("@Tariff", If(xTariff, ""))
        adp.SelectCommand.Parameters.AddWithValue("@Qty", xqty)
        adp.SelectCommand.Parameters.AddWithValue("@Amt", xAmt)
        ' @ToothNo is added even when the tooth filter does not use it, and is then ignored.
        adp.SelectCommand.Parameters.AddWithValue("@ToothNo", If(xToothNo, ""))
        adp.Fill(ds, "tblClaimHeader")
        intRows = ds.Tables(0).Rows.Count
        If intRows > 0 Then
            ds.Dispose()
            Return 9
        End If
        cSQL = " Where dServIn = Convert(DateTime,@ServDate," & xFormat & _
                             ") And tMemberNo = @Member And tDepNo = @Dep" & _
                             " AND tTariffCode = @Tariff" & _
                             " and nUnits = @Qty and tLineAmt = @Amt" & xSQL1
        ' Each stage returns as soon as it finds rows, so the shared DataTable is still empty when
        ' this Fill runs, and the row count reflects only this query.
        strSQL = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeaderDetails " & cSQL
        adp.SelectCommand.CommandText = strSQL
        adp.Fill(ds, "tblClaimHeader")
        intRows = ds.Tables(0).Rows.Count
        If intRows > 0 Then
            ds.Dispose()
            Return 8
        End If
        cSQL = " Where dServIn = Convert(DateTime,@ServDate," & xFormat & _
                           ") And tMemberNo = @Member And tDepNo = @Dep AND tTariffCode = @Tariff" & xSQL1

        strSQL = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeaderDetails " & cSQL
        adp.SelectCommand.CommandText = strSQL
        '7
        adp.Fill(ds, "tblClaimHeader")
        intRows = ds.Tables(0).Rows.Count
        If intRows > 0 Then
            ds.Dispose()
            Return 7
        Else
            ds.Dispose()
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Inside this module this function takes the place of VB's IsNumeric. It accepts only the
    ''' ASCII digits 0–9, with no sign, decimal point or spaces, so "12a" fails at index 2. An empty
    ''' string returns True, and Nothing throws on sText.Length.
    ''' </summary>
    Function IsNumeric(ByVal sText As String) As Boolean
        Dim IsValid As Boolean = True
        Dim Inti As Integer
        Dim Desire As String
        For Inti = 0 To sText.Length - 1
            Desire = sText.Substring(Inti, 1)
            If Asc(Desire) < 48 Or Asc(Desire) > 57 Then
                IsValid = False
                Exit For
            End If
        Next
        Return IsValid
    End Function
End Module
