' Shared helpers for the EDIFACT reader: they write claim totals back to the claims database, look
' up member schemes, dependants and treating practices, append daily log lines, trim line-item
' rows to column widths and work out whether claims are split by service date. Each method opens
' its own adapter or connection from My.Settings, using conClaims for claim and member data and
' conSTR for EDI line items. The only state shared across calls is class-level: xClaimLineFields,
' filled by ValidateFieldLength on first use, and SplitClaims and SplitDate, set by xSlitClaim,
' which must run before either is read.
Imports System
Imports System.Data
Imports System.Deployment
Imports System.Data.SqlClient
Imports System.IO
Imports iTooth_Reports
Imports System.Drawing.Printing
Imports Ionic.Zip
Imports RunClinicalRuleValidation

Partial Public Class ReadEDIFACT

    ''' <summary>
    ''' Writes xTot into both total columns, and also sets the treating practice number when
    ''' xTreatDR is non-empty. xTreatDR must not be Nothing, because its Length is read. The amount
    ''' is formatted with the invariant culture so the SQL always gets a dot separator, e.g. 1234.5
    ''' becomes "1234.5" and never "1234,5".
    ''' </summary>
    Public Shared Sub UpdateClaimTotals(ByVal xHeaderID As Integer, ByVal xTot As Decimal, Optional xTreatDR As String = "")

        Dim ds1 As New System.Data.DataSet
        Dim Da1 As SqlDataAdapter

        If xTreatDR.Length = 0 Then
            Da1 = New SqlDataAdapter("Update tblClaimHeader Set nTotAmt = " & xTot.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", nLineAmtTot = " & xTot.ToString(System.Globalization.CultureInfo.InvariantCulture) & " Where id = " & xHeaderID, My.Settings.conClaims)
        Else
            Da1 = New SqlDataAdapter("Update tblClaimHeader Set nTotAmt = " & xTot.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", nLineAmtTot = " & xTot.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", tTreatingPracNo = @TreatDR Where id = " & xHeaderID, My.Settings.conClaims)
            Da1.SelectCommand.Parameters.AddWithValue("@TreatDR", xTreatDR)
        End If


        Dim Ucb As New SqlCommandBuilder(Da1)

        ' The UPDATE runs as the adapter's select command through Fill. It returns no rows, so the
        ' table stays empty.
        Da1.Fill(ds1, "UpdateTotal")
    End Sub
    ''' <summary>
    ''' Passes only the batch number and the claims connection through; every other argument is
    ''' fixed at zero, False or Nothing.
    ''' </summary>
    Public Shared Sub DoClinRuleCheck(ByVal xBatchNo As String)
        ClinValidation.RunClinValidation(My.Settings.conClaims, xBatchNo, 0, False, 0, Nothing, Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' One log file per day: slashes are stripped from the short date so the name holds only digits
    ''' and letters. The folder setting is joined directly, so it must end with a path separator.
    ''' AppendAllText creates a missing file, so both branches behave the same, and errors go to a
    ''' message box instead of being thrown.
    ''' </summary>
    Public Shared Sub DoLogFileEntry(ByVal xString As String)
        Dim xFilename As String
        xFilename = "RenleFenLog" & Date.Today.ToShortDateString & ".txt"
        xFilename = xFilename.Replace("/", "")
        xFilename = My.Settings.strLogFileFolder & xFilename
        Try
            If File.Exists(xFilename) Then
                File.AppendAllText(xFilename, xString & vbCrLf)
            Else
                File.AppendAllText(xFilename, xString & vbCrLf)
            End If
        Catch ex As Exception
            MsgBox("Log File Creation Error -  See message below " & vbCrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same daily naming and folder rule as DoLogFileEntry, but for timing entries, and only the
    ''' raw exception message is shown.
    ''' </summary>
    Public Shared Sub DotmpTimeLog(ByVal xString As String)
        Dim xFilename As String
        xFilename = "RenleFenTimeLog" & Date.Today.ToShortDateString & ".txt"
        xFilename = xFilename.Replace("/", "")
        xFilename = My.Settings.strLogFileFolder & xFilename
        Try
            If File.Exists(xFilename) Then
                File.AppendAllText(xFilename, xString & vbCrLf)
            Else
                File.AppendAllText(xFilename, xString & vbCrLf)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Shared Function GetPatientInfo(ByVal xMemberNo As String, ByVal xDepNo As String, ByVal xDOB As Date) As Array
        Dim xResult As String
        'There are times when searching for the member dependant fails. The Quickfind below works with the member 
        ' Id no and the dependant number. Mostly these dependant numbers are numbers not letters so when they
        ' receive an update they "should" send only the dependant "number"
        xResult = bdQuickFind(My.Settings.conClaims, "MemberSchemeID", xMemberNo, "lstMemberDependant", "nDepID", xDepNo, "tFullName", "dDob")
        Dim arrResult As Object = Nothing
        ' bdQuickFind returns pipe-delimited fields; after this first search, index 3 holds the
        ' date of birth.
        If Not String.IsNullOrEmpty(xResult) Then 'There was a result
            arrResult = xResult.Split(CChar("|"))
            'xResult will be returned as Array
        End If
        If arrResult IsNot Nothing Then
            'Check DOB
            If CDate(xDOB) <> arrResult(3) Then
                xResult = String.Empty
            Else
                'Swap the name and the date of birth
                Dim xName As String = arrResult(1)
                ' The swap puts the date of birth at index 1, where the final check at the end
                ' looks for it.
                arrResult(1) = arrResult(3)
                arrResult(3) = xName
            End If
        End If
        If String.IsNullOrEmpty(xResult) Then 'xResult is nothing or NULL
            'Try search with Dep Name
            Dim xSearchDate As String
            ' Builds the day, the full month name and the four-digit year joined by hyphens, as
            ' the search value for the dDOB column.
            xSearchDate = xDOB.Day & "-" & MonthName(xDOB.Month) & "-" & Year(xDOB)
            xResult = bdQuickFind(My.Settings.conClaims, "MemberSchemeID", xMemberNo, "lstMemberDependant", "dDOB", xSearchDate, "tFullName", "nDepID")
            If Not String.IsNullOrEmpty(xResult) Then 'There was a result
                arrResult = xResult.Split(CChar("|"))
                'xResult will be returned as Array
            End If
        End If
        If String.IsNullOrEmpty(xResult) Then
            Return Nothing
        Else
            ' Returns the array only when index 1 equals the requested date of birth, from either
            ' search; otherwise returns Nothing.
            If CDate(xDOB) = arrResult(1) Then
                Return arrResult
            Else
                Return Nothing
            End If
        End If
    End Function
    ''' <summary>
    ''' Splits a segment on '+' into its elements, e.g. "A+B+C" gives three strings; empty elements
    ''' between adjacent '+' signs are kept.
    ''' </summary>
    Public Shared Function GetClaimValues(ByVal DirList As String)
        Dim ClaimValues As Array
        ClaimValues = DirList.Split(CChar("+"))
        Return ClaimValues
    End Function

    ''' <summary>
    ''' Prefers the newest current ('Cur') scheme row by highest id, and falls back to the newest
    ''' row of any status.
    ''' </summary>
    Public Shared Function GetMemberSchemeID(ByVal xMemberNo As String)
        Dim ds1 As New System.Data.DataSet
        Dim Da1 As SqlDataAdapter
        Dim nSchemeID As Integer
        Da1 = New SqlDataAdapter("Select * From tblMemScheme Where tMemNumber = @MemNumber AND tStatus = 'Cur' Order by id Desc", My.Settings.conClaims)
        Da1.SelectCommand.Parameters.AddWithValue("@MemNumber", xMemberNo)
        Da1.Fill(ds1, "tblMemScheme")
        If ds1.Tables("tblMemScheme").Rows.Count > 0 Then
            nSchemeID = CInt(ds1.Tables("tblMemScheme").Rows(0).Item("id"))
        Else
            Da1 = New SqlDataAdapter("Select * From tblMemScheme Where tMemNumber = @MemNumber Order by id Desc", My.Settings.conClaims)
            Da1.SelectCommand.Parameters.AddWithValue("@MemNumber", xMemberNo)
            ' Refilling the same table appends rows, but the first query returned none, so Rows(0)
            ' comes from this fallback query.
            Da1.Fill(ds1, "tblMemScheme")
            If ds1.Tables("tblMemScheme").Rows.Count > 0 Then
                nSchemeID = CInt(ds1.Tables("tblMemScheme").Rows(0).Item("id"))
            End If
        End If

        ' An id of 0 is treated as not found, and Nothing is returned instead.
        If nSchemeID = 0 Then
            ds1.Dispose()
            Return Nothing
        Else
            ds1.Dispose()
            Return nSchemeID
        End If
    End Function
    ''' <summary>
    ''' Returns the newest detail id for the member and dependant pair, or Nothing when none
    ''' matches.
    ''' </summary>
    Public Shared Function GetMemberDetailID(ByVal xMemberNo As String, ByVal xDepNo As String)
        Dim ds1 As New System.Data.DataSet
        Dim Da1 As SqlDataAdapter
        Dim nMemDetailID As Integer

        Da1 = New SqlDataAdapter("Select id From tblMemDetails Where FK_MemberID = @MemberID and nDepID = @DepNo Order by id Desc", My.Settings.conClaims)
        Da1.SelectCommand.Parameters.AddWithValue("@MemberID", xMemberNo)
        Da1.SelectCommand.Parameters.AddWithValue("@DepNo", xDepNo)
        Da1.Fill(ds1, "tblMemDetails")
        If ds1.Tables("tblMemDetails").Rows.Count > 0 Then
            nMemDetailID = CInt(ds1.Tables("tblMemDetails").Rows(0).Item("id"))
            ds1.Dispose()
            Return nMemDetailID
        Else
            ds1.Dispose()
            Return Nothing
        End If
    End Function
    Private Shared Sub ValidateFieldLength(ByVal dt As DataTable, ByVal dsNewRow As DataRow)
        ' Column sizes of tblEDILineItems are read once from a reader's schema table and cached in
        ' xClaimLineFields in column order.
        If xClaimLineFields.Count = 0 Then
            Dim sql As String = "Select Top 1 * from tblEDILineItems where id = 10000"
            Dim conn As New SqlConnection(My.Settings.conSTR)
            Dim cmd As New SqlCommand(sql, conn)
            Dim reader As SqlDataReader = Nothing
            Dim DefTable As DataTable
            Try
                conn.Open()
                reader = cmd.ExecuteReader()
                DefTable = reader.GetSchemaTable()
                For Each row As DataRow In DefTable.Rows
                    Dim columnName As String = CStr(row.Item(0))
                    Dim a() As DataRow = DefTable.Select("ColumnName='" & columnName & "'")
                    Dim ecolSize As Integer = CInt(a(0)("ColumnSize"))
                    xClaimLineFields.Add(ecolSize)
                Next
            Catch
                ' Clearing the cache on failure lets the next call rebuild it instead of keeping a
                ' partial list.
                xClaimLineFields.Clear()
                Throw
            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                    reader.Close()
                End If
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
            End Try
        End If
        ' Matches by position, so dsNewRow's columns must follow the table's column order. A value
        ' longer than its column is cut to fit unless it parses as a date, e.g. 14 characters in a
        ' 10-wide column keeps the first 10.
        For i As Integer = 0 To dsNewRow.ItemArray.Length - 1
            If Len(MNS(dsNewRow.Item(i))) > xClaimLineFields(i) And Not IsDate(MNS(dsNewRow.Item(i))) Then
                dsNewRow.Item(i) = dsNewRow.Item(i).ToString().Substring(0, CInt(xClaimLineFields(i)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the common service date when every line of the claim input shares it, or the string
    ''' "1/1/2000" as a marker when the dates differ. Rows(0) throws if the input has no lines.
    ''' </summary>
    Private Shared Function GetServDT(ByVal xId As Integer)
        'Purpose of this function is to work out if the claims needs to be split
        Dim SQLText As String
        SQLText = "Select id, FK_EDIClaimInputid, DTM_ServiceDate from tblEDILineItems where FK_EDIClaimInputID = " & xId
        Dim Ds1 As DataSet
        Dim Da1 As SqlDataAdapter
        Ds1 = New DataSet
        Da1 = New SqlDataAdapter(SQLText, My.Settings.conSTR)
        Da1.Fill(Ds1, "DateCheck")
        Dim tDate As Date
        tDate = Ds1.Tables("DateCheck").Rows(0).Item("DTM_ServiceDate")
        Dim Fine As Boolean = True
        For Each dr1 As DataRow In Ds1.Tables("DateCheck").Rows
            If dr1.Item("DTM_ServiceDate") <> tDate Then
                Fine = False
            End If
        Next
        Ds1.Dispose()
        If Fine Then
            Return tDate
        Else
            Return "1/1/2000"
        End If
    End Function
    ''' <summary>
    ''' Reads the split date from the first row of tblSplitClaim through ExecuteScalar.
    ''' </summary>
    Public Shared Sub xSlitClaim()
        Dim SQLText As String = "Select dteSplitClaim from tblSplitClaim"
        Dim cmd As SqlCommand
        Dim ConGP As New SqlConnection(My.Settings.conSTR)
        cmd = New SqlCommand(SQLText, ConGP)
        ConGP.Open()
        Dim dte As Date
        Try
            dte = cmd.ExecuteScalar()
        Finally
            ConGP.Close()
        End Try
        ' A midnight value equal to the default Date means no split date is set, so splitting is
        ' turned off. Otherwise the date is kept in SplitDate for later checks.
        If dte = #12:00:00 AM# Then
            SplitClaims = False
        Else
            SplitClaims = True
            SplitDate = dte
        End If

    End Sub
    ''' <summary>
    ''' Takes RFF_TreatingDR from the first row returned, with no ORDER BY, so the server decides
    ''' which line that is. Returns "" for an empty or null value and Nothing when the claim has no
    ''' lines.
    ''' </summary>
    Private Shared Function GetTreatingPractice(ByVal xHeaderID As Integer)
        Dim ds1 As New System.Data.DataSet
        Dim Da1 As SqlDataAdapter
        Dim xTreatingPracNo As String
        Da1 = New SqlDataAdapter("Select RFF_TreatingDR From tblEDILineItems Where FK_EDIClaimInputId = " & xHeaderID, My.Settings.conSTR)
        Da1.Fill(ds1, "EDILineItems")
        If ds1.Tables("EDILineItems").Rows.Count > 0 Then
            If String.IsNullOrEmpty(ds1.Tables("EDILineItems").Rows(0).Item(0).ToString) Then
                xTreatingPracNo = ""
            Else
                xTreatingPracNo = CStr(ds1.Tables("EDILineItems").Rows(0).Item(0))
            End If
            ds1.Dispose()
            Return xTreatingPracNo
        Else
            ds1.Dispose()
            Return Nothing
        End If
    End Function

End Class
