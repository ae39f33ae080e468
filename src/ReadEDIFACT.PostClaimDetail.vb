' Turns the EDI line items of one claim into claim-detail rows, inserts them, and then updates the
' claim header totals. Line items with no error code for the given batch and claim are read into a
' DataSet. Each becomes one detail row, or one row per unit when its unit count is above one,
' filled with dependant data, tariff, authorisation, tooth, ICD, pricing and a duplicate flag. The
' detail table comes from a one-row query that is emptied and kept as a template, and its command
' builder turns the added rows into inserts. A running claimed total and the last line's treating
' practice go to UpdateClaimTotals after saving, and AgeOnDate gives each row's dependant age.
Imports System.Data.SqlClient
Imports RenleFen.EDIFunctions
Partial Public Class ReadEDIFACT
    Public Shared Sub PostClaimDetail(ByVal xMemberID As Integer, ByVal xMemberNo As String, ByVal xBatchNo As String, ByVal xClaimNo As String, ByVal xHeaderID As Integer, ByVal xPracType As Integer, ByVal xPracNo As String, ByVal xTreatPrac As String, ByVal xScheme As String)
        Dim conApp As SqlClient.SqlCommandBuilder
        Dim conClaimDetail As SqlClient.SqlCommandBuilder
        Dim daApp As SqlClient.SqlDataAdapter
        Dim daClaimDetail As SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim y As Integer
        Dim strBatNum As String = ""
        Dim strModCode As String
        Dim intRecClaimDetail As Integer
        Dim strtempBatch As String
        Dim strDateFormat As String
        Dim dteDepBirthDate As Date
        Dim strLastDepNo As String = String.Empty
        Dim intLineNo As Integer
        Dim strDepNo As String = String.Empty
        Dim decTotalLines As Integer
        Dim intNumOfTeeth As Integer
        Dim decLineAmt As Decimal
        Dim varDepInfo As Object
        Dim strICD As String
        Dim strDupType As String = ""
        Dim newClaimDetailRow As DataRow
        Dim strTrModifier As String
        Dim strAuthno As String
        Dim strtemp As String
        Dim strtemp2 As String
        Dim strServiceDate As String
        Dim strTempPracNo As String
        Dim strMesg As String
        Dim dcSum As Decimal
        Dim strTtemp As String
        Dim arrTooth() As String

        'get all lines for a specific claim batch
        daApp = New SqlClient.SqlDataAdapter("Select * From  tblEDILineItems Where txtErrCode Is Null and txtBatchNo = @BatchNo and txtClaimNo = @ClaimNo", My.Settings.conSTR)
        ' If() turns a Nothing batch or claim number into an empty string, so the parameter always
        ' carries a value for the query.
        daApp.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, ""))
        daApp.SelectCommand.Parameters.AddWithValue("@ClaimNo", If(xClaimNo, ""))
        daApp.Fill(ds, "EDILines")
        conApp = New SqlCommandBuilder(daApp)
        ' Fixes the loop bound at the number of line items read, so an empty claim skips the loop
        ' and the totals update below.
        decTotalLines = ds.Tables("EDILines").Rows.Count
        'open claim detail dataset and clean it out
        daClaimDetail = New SqlClient.SqlDataAdapter("Select Top(1) * From  tblClaimDetail", My.Settings.conClaims)
        daClaimDetail.Fill(ds, "ClaimDetails")
        ds.Tables("ClaimDetails").Clear()
        ' The command builder gives daClaimDetail the INSERT it needs when Update meets rows in
        ' the Added state.
        conClaimDetail = New SqlCommandBuilder(daClaimDetail)
        intRecClaimDetail = ds.Tables("ClaimDetails").Rows.Count
        intLineNo = 0
        strtempBatch = String.Empty
        strDateFormat = EDIFunctions.GetSystemDateFormat()
        strICD = String.Empty

        ' decLineAmt is not reset here, so it collects the claimed amount of every line, split or
        ' not, for the header total.
        For y = 0 To decTotalLines - 1
            'download each line and check for units and in cases of multiple units, make multiple line items
            If String.IsNullOrEmpty(MNS(ds.Tables("EDILines").Rows(y).Item("dNoofUnits"))) Then
                intNumOfTeeth = 1
            Else
                ' dNoofUnits is stored times 100, so 300 gives 3 units. The quotient is rounded to
                ' an Integer on assignment, so 250 gives 2 and 350 gives 4, with halves going to
                ' the even number.
                intNumOfTeeth = ds.Tables("EDILines").Rows(y).Item("dNoofUnits") / 100
            End If

            ' A count below 1 is taken as one, so the line keeps its single detail row and its
            ' amount in the claim total; the split loop below would run zero times.
            If intNumOfTeeth < 1 Then
                strtemp = "X"
                intNumOfTeeth = 1
            End If
            If intNumOfTeeth = 1 Then
                newClaimDetailRow = ds.Tables("ClaimDetails").NewRow
                newClaimDetailRow.Item("FK_HeaderID") = xHeaderID
                newClaimDetailRow.Item("nLineNo") = intLineNo + 1

                intLineNo += 1

                ' A missing dependant number falls back to "99". That value is used for the
                ' patient lookup and the member detail lookup.
                If IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_DependantNo")) Then
                    strDepNo = "99"
                Else
                    strDepNo = ds.Tables("EDILines").Rows(y).Item("RFF_DependantNo")
                End If
                Try
                    ' The direct conversion is tried first. If it throws, the text is rebuilt from
                    ' characters 4 to 5, then 1 to 2, then the last four, so "AA-BB-CCCC" becomes
                    ' "BB/AA/CCCC" before CDate reads it in the current culture.
                    dteDepBirthDate = ds.Tables("EDILines").Rows(y).Item("RFF_Birthdate")
                Catch ex As Exception
                    strtemp2 = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(ds.Tables("EDILines").Rows(y).Item("RFF_BirthDate"), 5), 2) & "/" _
                        & Microsoft.VisualBasic.Left(ds.Tables("EDILines").Rows(y).Item("RFF_BirthDate"), 2) & "/" _
                        & Microsoft.VisualBasic.Right(ds.Tables("EDILines").Rows(y).Item("RFF_BirthDate"), 4)
                    dteDepBirthDate = CDate(strtemp2)
                End Try

                'must do a check just in case the attachments don't match.
                varDepInfo = GetPatientInfo(xMemberID, strDepNo, dteDepBirthDate)
                ' When no patient record is found, the EDI name, birth date and dependant number
                ' are used. Otherwise items 1, 2 and 3 of the returned record supply the birth
                ' date, name and dependant number, and the age is computed from that birth date.
                If varDepInfo Is Nothing Then
                    newClaimDetailRow.Item("tDepName") = ds.Tables("EDILines").Rows(y).Item("RFF_PatName")
                    newClaimDetailRow.Item("dDepBirthDate") = dteDepBirthDate
                    ' The age is in completed years. Born 31 Dec 2010 with service on 1 Jan 2011
                    ' gives an age of 0.
                    newClaimDetailRow.Item("nDepAge") = AgeOnDate(dteDepBirthDate, ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate"))
                    newClaimDetailRow.Item("tDepNo") = strDepNo
                Else
                    newClaimDetailRow.Item("tDepName") = varDepInfo(2)
                    newClaimDetailRow.Item("dDepBirthDate") = varDepInfo(1)
                    newClaimDetailRow.Item("nDepAge") = AgeOnDate(varDepInfo(1), ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate"))
                    newClaimDetailRow.Item("tDepNo") = varDepInfo(3)

                End If
                ' Cleared so a lookup result cannot carry over into the next row.
                varDepInfo = Nothing

                newClaimDetailRow.Item("dServIn") = ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate")
                newClaimDetailRow.Item("tTariffCode") = ds.Tables("EDILines").Rows(y).Item("tTariffCode")
                ' The lab code stands in for the tariff when the line has no tariff code.
                If IsDBNull(newClaimDetailRow.Item("tTariffCode")) Then
                    newClaimDetailRow.Item("tTariffCode") = ds.Tables("EDILines").Rows(y).Item("tLabCode")
                End If
                If String.IsNullOrEmpty(MNS(ds.Tables("EDILines").Rows(y).Item("dNoofUnits"))) Then
                    newClaimDetailRow.Item("nUnits") = 1
                Else
                    ' Unlike the split path, which stores 1, the single-row path keeps the line's
                    ' own unit count, which here is 1 or less after rounding.
                    newClaimDetailRow.Item("nUnits") = ds.Tables("EDILines").Rows(y).Item("dNoofUnits") / 100
                End If

                ' strtempBatch holds the authorisation number here. It is cut to 15 characters
                ' before the non-digits are removed, so "AB12-345" becomes "12345", but any digits
                ' after the 15th character are lost. A value that fails EDIFunctions.IsNumeric
                ' after cleaning is stored as 0.
                If Not IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_AuthNo")) Then
                    strtempBatch = ds.Tables("EDILines").Rows(y).Item("RFF_AuthNo")
                    If Len(strtempBatch) > 15 Then
                        strtempBatch = strtempBatch.Substring(0, 15)
                    End If
                    strtempBatch = Text.RegularExpressions.Regex.Replace(strtempBatch, "[a-z]", "", Text.RegularExpressions.RegexOptions.IgnoreCase)       'replace all alpha characters
                    strtempBatch = Text.RegularExpressions.Regex.Replace(strtempBatch, "[^0-9]", "")    'replace all non number characters
                    If EDIFunctions.IsNumeric(strtempBatch) Then
                        newClaimDetailRow.Item("tAuthCode") = Trim(strtempBatch)
                    Else
                        newClaimDetailRow.Item("tAuthCode") = 0
                    End If
                End If
                ' Tooth numbers keep their order, with slashes turned into commas, so "11/12" is
                ' stored as "11,12".
                newClaimDetailRow.Item("tToothNo") = Replace(MNS(ds.Tables("EDILines").Rows(y).Item("RFF_ToothNo")), "/", ",")
                ' dAmtClaimed is held in cents, so 12550 becomes a line amount of 125.50. The same
                ' amount is added to decLineAmt for the header total.
                newClaimDetailRow.Item("tLineAmt") = (ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100)
                decLineAmt = decLineAmt + (ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100)
                strTrModifier = ds.Tables("EDILines").Rows(y).Item("tModifierCode").ToString

                ' When a modifier is present it replaces the row's tariff code. The duplicate
                ' check and the ICD test below then see the modifier, while the benefit
                ' calculation still reads the EDI line's tTariffCode.
                If IsDBNull(ds.Tables("EDILines").Rows(y).Item("tModifierCode")) Then
                    newClaimDetailRow.Item("tFlagModifier") = "N"
                Else
                    newClaimDetailRow.Item("tFlagModifier") = "Y"
                    newClaimDetailRow.Item("tModifier") = ds.Tables("EDILines").Rows(y).Item("tModifierCode")
                    newClaimDetailRow.Item("tTariffCode") = ds.Tables("EDILines").Rows(y).Item("tModifierCode")
                End If
                If IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_TreatInHosp")) Then
                    newClaimDetailRow.Item("tFlagHosp") = "N"
                Else
                    newClaimDetailRow.Item("tFlagHosp") = "Y"
                End If

                ' strICD carries an ICD code across lines of this claim. A line with a code and
                ' tariff "8099" stores it. A line with a code and another tariff clears it, unless
                ' a technician code is present. A line with no code of its own inherits the stored
                ' one.
                If IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_ICDCode")) Then
                    If String.IsNullOrEmpty(strICD) Then
                        newClaimDetailRow.Item("tICDCode") = "N"
                    Else
                        newClaimDetailRow.Item("tICDCode") = "Y"
                        newClaimDetailRow.Item("tICD") = strICD
                    End If
                Else
                    strtemp = ds.Tables("EDILines").Rows(y).Item("RFF_ICDCode")
                    strtemp = strtemp.Replace("/", ",")
                    newClaimDetailRow.Item("tICDCode") = "Y"
                    newClaimDetailRow.Item("tICD") = strtemp
                    If MNS(newClaimDetailRow.Item("tTariffCode")) = "8099" Then
                        strICD = strtemp
                    ElseIf String.IsNullOrEmpty(MNS(ds.Tables("EDILines").Rows(y).Item("RFF_TechnicianCode"))) Then
                        strICD = String.Empty
                    End If

                End If
                Try
                    'tLineAmt_Benefit
                    'Research tariff to get amount for column 4
                    strServiceDate = Format(ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate"), "yyyy-MMM-dd")
                    ' The practice number that comes back is passed as the practice argument to
                    ' CalcTariffAmt, in place of the treating practice.
                    strTempPracNo = iToothSharedCode.TariffCalcs.CheckNetworkPractice(My.Settings.conClaims, xTreatPrac, strServiceDate, xScheme)
                    ' The single-unit path passes the raw EDI amount and the row's units to the
                    ' tariff calculation. The member share is the claimed amount minus the benefit, e.g.
                    ' 125.50 - 100.00 = 25.50. Any failure sets the benefit to 0, so the member
                    ' carries the whole line.
                    newClaimDetailRow.Item("nLineAmt_Benefit") = iToothSharedCode.TariffCalcs.CalcTariffAmt(My.Settings.conClaims, ds.Tables("EDILines").Rows(y).Item("tTariffCode"), strServiceDate, CStr(xPracType), (ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100), newClaimDetailRow.Item("nUnits"), strTempPracNo)
                    ' --tLineAmt_Member
                    newClaimDetailRow.Item("nLineAmt_Member") = Decimal.Parse(newClaimDetailRow.Item("tLineAmt")) - Decimal.Parse(newClaimDetailRow.Item("nLineAmt_Benefit"))
                Catch ex As Exception
                    newClaimDetailRow.Item("nLineAmt_Benefit") = 0
                    newClaimDetailRow.Item("nLineAmt_Member") = Decimal.Parse(newClaimDetailRow.Item("tLineAmt")) - Decimal.Parse(newClaimDetailRow.Item("nLineAmt_Benefit"))
                End Try
                ' Every inserted row gets the status "Added", a fixed user name and today's date
                ' as a short date string.
                newClaimDetailRow.Item("tStatus") = "Added"
                newClaimDetailRow.Item("tUser") = "RenleFen"
                newClaimDetailRow.Item("dUpdateDate") = Date.Today.ToShortDateString
                Try
                    ' When the member detail ID cannot be found, a message box is shown and the
                    ' row is still loaded without that ID.
                    newClaimDetailRow.Item("FK_MemberDetailID") = GetMemberDetailID(xMemberID, strDepNo)
                Catch dex As Exception
                    MsgBox("Could no determine the member ID for Member and Dependant " & xMemberNo & "/" & strDepNo)
                End Try
                Try
                    If Not IsDBNull(newClaimDetailRow.Item("tToothNo")) Then
                        ' CheckDup gets the row's dependant, date, tariff, units, amount and tooth
                        ' list, with an empty string when there are no teeth. A result whose first
                        ' character is not 0 is stored in bErr.
                        strDupType = CheckDup(xMemberNo, xPracNo, newClaimDetailRow.Item("tDepNo"), CDate(newClaimDetailRow.Item("dServIn")), newClaimDetailRow.Item("tTariffCode"), CDec(newClaimDetailRow.Item("nUnits")), CDec(newClaimDetailRow.Item("tLineAmt")), newClaimDetailRow.Item("tToothNo"))
                    Else
                        strDupType = CheckDup(xMemberNo, xPracNo, newClaimDetailRow.Item("tDepNo"), CDate(newClaimDetailRow.Item("dServIn")), newClaimDetailRow.Item("tTariffCode"), CDec(newClaimDetailRow.Item("nUnits")), CDec(newClaimDetailRow.Item("tLineAmt")), "")
                    End If
                    If Not String.IsNullOrEmpty(strDupType) And Microsoft.VisualBasic.Left(strDupType, 1) <> 0 Then
                        newClaimDetailRow.Item("bErr") = Microsoft.VisualBasic.Left(strDupType, 1)

                    End If
                Catch ex As Exception
                    ' When CheckDup fails, bErr is left unset and the row is still added.
                    strBatNum = xBatchNo
                End Try

                ' LoadDataRow with acceptChanges True adds the row as Unchanged, and SetAdded then
                ' marks it Added. Without that step daClaimDetail.Update would skip the row and
                ' nothing would be inserted.
                ds.Tables("ClaimDetails").LoadDataRow(newClaimDetailRow.ItemArray, True)

                intRecClaimDetail = ds.Tables("ClaimDetails").Rows.Count
                ds.Tables("ClaimDetails").Rows(intRecClaimDetail - 1).SetAdded()
            Else        'multiple number of units1206
                ' Each unit becomes its own row with nUnits 1 and an equal share of the claimed
                ' amount. Tooth numbers are handed out by position.
                Dim intX As Integer = 0
                Dim decCheckTotal As Decimal
                Dim strSplitTooth As String
                ' decCheckTotal starts at the full claimed amount and drops by one share per row,
                ' so the rows never take more than the line's total.
                decCheckTotal = (ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100)
                strSplitTooth = Replace(MNS(ds.Tables("EDILines").Rows(y).Item("RFF_ToothNo")), "/", ",")
                If Not String.IsNullOrEmpty(strSplitTooth) Then
                    ' arrTooth keeps its previous contents when this line has no tooth numbers,
                    ' but it is read below only when strSplitTooth is not empty.
                    arrTooth = strSplitTooth.Split(",")
                End If
                For intX = 0 To intNumOfTeeth - 1
                    newClaimDetailRow = ds.Tables("ClaimDetails").NewRow
                    newClaimDetailRow.Item("FK_HeaderID") = xHeaderID
                    newClaimDetailRow.Item("nLineNo") = intLineNo + 1

                    intLineNo += 1

                    If IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_DependantNo")) Then
                        strDepNo = "99"
                    Else
                        strDepNo = ds.Tables("EDILines").Rows(y).Item("RFF_DependantNo")
                    End If
                    Try
                        dteDepBirthDate = ds.Tables("EDILines").Rows(y).Item("RFF_Birthdate")
                    Catch ex As Exception
                        strtemp2 = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(ds.Tables("EDILines").Rows(y).Item("RFF_BirthDate"), 5), 2) & "/" _
                            & Microsoft.VisualBasic.Left(ds.Tables("EDILines").Rows(y).Item("RFF_BirthDate"), 2) & "/" _
                            & Microsoft.VisualBasic.Right(ds.Tables("EDILines").Rows(y).Item("RFF_BirthDate"), 4)
                        dteDepBirthDate = CDate(strtemp2)
                    End Try

                    'must do a check just in case the attachments don't match.
                    varDepInfo = GetPatientInfo(xMemberID, strDepNo, dteDepBirthDate)
                    If varDepInfo Is Nothing Then
                        newClaimDetailRow.Item("tDepName") = ds.Tables("EDILines").Rows(y).Item("RFF_PatName")
                        newClaimDetailRow.Item("dDepBirthDate") = dteDepBirthDate
                        newClaimDetailRow.Item("nDepAge") = AgeOnDate(dteDepBirthDate, ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate"))
                        newClaimDetailRow.Item("tDepNo") = strDepNo
                    Else
                        newClaimDetailRow.Item("tDepName") = varDepInfo(2)
                        newClaimDetailRow.Item("dDepBirthDate") = varDepInfo(1)
                        newClaimDetailRow.Item("nDepAge") = AgeOnDate(varDepInfo(1), ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate"))
                        newClaimDetailRow.Item("tDepNo") = varDepInfo(3)

                    End If
                    varDepInfo = Nothing

                    newClaimDetailRow.Item("dServIn") = ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate")
                    newClaimDetailRow.Item("tTariffCode") = ds.Tables("EDILines").Rows(y).Item("tTariffCode")
                    If IsDBNull(newClaimDetailRow.Item("tTariffCode")) Then
                        newClaimDetailRow.Item("tTariffCode") = ds.Tables("EDILines").Rows(y).Item("tLabCode")
                    End If
                    newClaimDetailRow.Item("nUnits") = 1
                    If Not IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_AuthNo")) Then
                        strAuthno = ds.Tables("EDILines").Rows(y).Item("RFF_AuthNo")
                        If Len(strAuthno) > 15 Then
                            strAuthno = strAuthno.Substring(0, 15)
                        End If
                        strAuthno = Text.RegularExpressions.Regex.Replace(strAuthno, "[a-z]", "", Text.RegularExpressions.RegexOptions.IgnoreCase)       'replace all alpha characters
                        strAuthno = Text.RegularExpressions.Regex.Replace(strAuthno, "[^0-9]", "")    'replace all non number characters
                        If EDIFunctions.IsNumeric(strAuthno) Then
                            newClaimDetailRow.Item("tAuthCode") = Trim(strAuthno)
                        Else
                            newClaimDetailRow.Item("tAuthCode") = 0
                        End If
                    End If
                    If Not String.IsNullOrEmpty(strSplitTooth) Then
                        Try
                            ' When there are fewer tooth numbers than units, the index error is
                            ' swallowed and the extra rows get no tooth. For example, "11/12" with
                            ' 3 units gives 11, 12 and then no tooth.
                            newClaimDetailRow.Item("tToothNo") = arrTooth(intX)
                        Catch
                        End Try
                    End If



                    ' The row gets an equal share while the remainder still covers it, and
                    ' otherwise gets whatever remains. For example, 90.00 over 3 units gives 30.00
                    ' each, with the remainder going 60, 30, 0.
                    If decCheckTotal >= ((ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100) / intNumOfTeeth) Then
                        newClaimDetailRow.Item("tLineAmt") = ((ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100) / intNumOfTeeth)
                        decLineAmt = decLineAmt + ((ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100) / intNumOfTeeth)
                        decCheckTotal = decCheckTotal - ((ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100) / intNumOfTeeth)

                    Else
                        newClaimDetailRow.Item("tLineAmt") = decCheckTotal
                        decLineAmt = decLineAmt + decCheckTotal
                        decCheckTotal = decCheckTotal - ((ds.Tables("EDILines").Rows(y).Item("dAmtClaimed") / 100) / intNumOfTeeth)
                    End If



                    If IsDBNull(ds.Tables("EDILines").Rows(y).Item("tModifierCode")) Then
                        newClaimDetailRow.Item("tFlagModifier") = "N"
                    Else
                        newClaimDetailRow.Item("tFlagModifier") = "Y"
                        newClaimDetailRow.Item("tModifier") = ds.Tables("EDILines").Rows(y).Item("tModifierCode")
                        newClaimDetailRow.Item("tTariffCode") = ds.Tables("EDILines").Rows(y).Item("tModifierCode")

                    End If

                    If IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_TreatInHosp")) Then
                        newClaimDetailRow.Item("tFlagHosp") = "N"
                    Else
                        newClaimDetailRow.Item("tFlagHosp") = "Y"
                    End If
                    If IsDBNull(ds.Tables("EDILines").Rows(y).Item("RFF_ICDCode")) Then
                        If String.IsNullOrEmpty(strICD) Then
                            newClaimDetailRow.Item("tICDCode") = "N"
                        Else
                            newClaimDetailRow.Item("tICDCode") = "Y"
                            newClaimDetailRow.Item("tICD") = strICD
                        End If
                    Else
                        strtemp = ds.Tables("EDILines").Rows(y).Item("RFF_ICDCode")
                        strtemp = strtemp.Replace("/", ",")
                        newClaimDetailRow.Item("tICDCode") = "Y"
                        newClaimDetailRow.Item("tICD") = strtemp
                        ' The ICD carry-over works as on the single-row path, and it is applied to
                        ' every split row in turn.
                        If MNS(newClaimDetailRow.Item("tTariffCode")) = "8099" Then
                            strICD = strtemp
                        ElseIf String.IsNullOrEmpty(MNS(ds.Tables("EDILines").Rows(y).Item("RFF_TechnicianCode"))) Then
                            strICD = String.Empty
                        End If

                    End If

                    newClaimDetailRow.Item("tStatus") = "Added"
                    newClaimDetailRow.Item("tUser") = "RenleFen"
                    newClaimDetailRow.Item("dUpdateDate") = Date.Today.ToShortDateString
                    Try
                        newClaimDetailRow.Item("FK_MemberDetailID") = GetMemberDetailID(xMemberID, strDepNo)
                    Catch dex As Exception
                        MsgBox("Could no determine the member ID for Member and Dependant " & xMemberNo & "/" & strDepNo)
                    End Try

                    Try
                        'tLineAmt_Benefit
                        'Research tariff to get amount for column 4
                        strServiceDate = Format(ds.Tables("EDILines").Rows(y).Item("DTM_ServiceDate"), "yyyy-MMM-dd")
                        strTempPracNo = iToothSharedCode.TariffCalcs.CheckNetworkPractice(My.Settings.conClaims, xTreatPrac, strServiceDate, xScheme)
                        ' This path prices the row's own share with one unit, where the single-row
                        ' path passes the full line amount and the line's units.
                        newClaimDetailRow.Item("nLineAmt_Benefit") = iToothSharedCode.TariffCalcs.CalcTariffAmt(My.Settings.conClaims, ds.Tables("EDILines").Rows(y).Item("tTariffCode"), strServiceDate, CStr(xPracType), newClaimDetailRow.Item("tLineAmt"), newClaimDetailRow.Item("nUnits"), strTempPracNo)
                        ' --tLineAmt_Member
                        newClaimDetailRow.Item("nLineAmt_Member") = Decimal.Parse(newClaimDetailRow.Item("tLineAmt")) - Decimal.Parse(newClaimDetailRow.Item("nLineAmt_Benefit"))
                    Catch ex As Exception
                        newClaimDetailRow.Item("nLineAmt_Benefit") = 0
                        newClaimDetailRow.Item("nLineAmt_Member") = Decimal.Parse(newClaimDetailRow.Item("tLineAmt")) - Decimal.Parse(newClaimDetailRow.Item("nLineAmt_Benefit"))
                    End Try
                    Try
                        If Not IsDBNull(newClaimDetailRow.Item("tToothNo")) Then
                            strDupType = CheckDup(xMemberNo, xPracNo, newClaimDetailRow.Item("tDepNo"), CDate(newClaimDetailRow.Item("dServIn")), newClaimDetailRow.Item("tTariffCode"), CDec(newClaimDetailRow.Item("nUnits")), CDec(newClaimDetailRow.Item("tLineAmt")), newClaimDetailRow.Item("tToothNo"))
                        Else
                            strDupType = CheckDup(xMemberNo, xPracNo, newClaimDetailRow.Item("tDepNo"), CDate(newClaimDetailRow.Item("dServIn")), newClaimDetailRow.Item("tTariffCode"), CDec(newClaimDetailRow.Item("nUnits")), CDec(newClaimDetailRow.Item("tLineAmt")), "")
                        End If
                        ' The same duplicate flag rule as on the single-row path applies to each
                        ' split row.
                        If Not String.IsNullOrEmpty(strDupType) And Microsoft.VisualBasic.Left(strDupType, 1) <> 0 Then
                            newClaimDetailRow.Item("bErr") = Microsoft.VisualBasic.Left(strDupType, 1)

                        End If
                    Catch ex As Exception
                        strBatNum = xBatchNo
                    End Try

                    ds.Tables("ClaimDetails").LoadDataRow(newClaimDetailRow.ItemArray, True)

                    intRecClaimDetail = ds.Tables("ClaimDetails").Rows.Count
                    ds.Tables("ClaimDetails").Rows(intRecClaimDetail - 1).SetAdded()
                Next
            End If

            ' Runs once per EDI line after its rows are built. A modifier code of "Y" shows a
            ' message naming the batch.
            If Not IsDBNull(ds.Tables("EDILines").Rows(y).Item("tModifierCode")) Then
                strModCode = ds.Tables("EDILines").Rows(y).Item("tModifierCode")
                If ds.Tables("EDILines").Rows(y).Item("tModifierCode") = "Y" Then
                    MsgBox("Modifier posted in batch" & xBatchNo)
                End If
            End If


        Next
        Try
            ' Sends an INSERT for each row left in the Added state. If it throws, the catch below
            ' shows the message and the claim totals are not updated.
            daClaimDetail.Update(ds.Tables("ClaimDetails"))
            If decTotalLines > 0 Then

                'update the treating practice line
                strTtemp = MNS(ds.Tables("EDILines").Rows(y - 1)("RFF_TreatingDR"))
                ' Only the last seven characters are kept, and leading zeros are then dropped, so
                ' "AB00012345" becomes "0012345" and then "12345".
                If strTtemp.Length > 7 Then
                    strTtemp = strTtemp.Substring(Len(strTtemp) - 7, 7)
                End If
                strTtemp = strTtemp.TrimStart("0")
                ' A treating practice that differs from xTreatPrac is passed on only when
                ' bdQuickFind finds it in tblMHCP. In every other case an empty practice is sent
                ' with the claimed total.
                If strTtemp <> xTreatPrac And Not String.IsNullOrEmpty(strTtemp) Then
                    strtemp2 = EDIFunctions.bdQuickFind(My.Settings.conClaims, "nPracNo", strTtemp, "tblMHCP")
                    If Len(strtemp2) > 0 Then
                        UpdateClaimTotals(xHeaderID, decLineAmt, strTtemp)
                    Else
                        UpdateClaimTotals(xHeaderID, decLineAmt, "")
                    End If
                Else
                    UpdateClaimTotals(xHeaderID, decLineAmt, "")
                End If
            End If
        Catch ex As Exception
            strMesg = "Claim Details Update Issue ---- " & ex.Message
            MsgBox(strMesg)
        End Try
        daApp.Dispose()
        ds.Dispose()

    End Sub

    ''' <summary>Completed years of age on the service date.</summary>
    Private Shared Function AgeOnDate(ByVal xBirthDate As Date, ByVal xServiceDate As Date) As Integer
        ' DateDiff with a year interval counts only the change in calendar year. A birth in
        ' December of year N and a service in March of year N+10 give 10.
        AgeOnDate = DateDiff(DateInterval.Year, xBirthDate, xServiceDate)
        ' When the birthday in the service year has not yet been reached, one year is taken off,
        ' so that example becomes 9.
        If xBirthDate.AddYears(AgeOnDate) > xServiceDate Then AgeOnDate -= 1
    End Function

End Class
