' Reads the second segment group of an EDIFACT claim interchange from a list of segment strings
' and saves each claim line as a new row in tblEDILineItems. ReadGroup2 walks DirList from the
' index held in xPlaceHolder and maps each segment's qualifier to a column via
' EDIFunctions.GetQuailifiedField. It fills one pending DataRow, and it hands LIN segments to
' ReadGroup3 along with that row, the dataset and the adapter. A MOA segment starts an inner scan
' that keeps reading segments and writes the pending row to the database when it meets LIN, RFF or
' CNT. Values kept in LineNumberCodes are copied onto every row that scan writes, running totals
' go into xUNZCounter, xLineNo, xValueCtr and xTotClaimValue, and xPlaceHolder is updated so the
' next reader can resume.
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class ReadEDIFACT


    'Loop to get second group
    Public Shared Sub ReadGroup2(ByVal DirList As Array)
        Dim ClaimLineDs As New DataSet
        ' The Top(10) query only serves to load the table's columns into the dataset, since the
        ' rows it returns are cleared below; the command builder derives the INSERT used by Update
        ' from this select.
        Dim ClaimLineDa As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("Select Top(10) * from tblEDILineItems", My.Settings.conSTR)
        ClaimLineDa.Fill(ClaimLineDs, "ClaimLines")
        Dim ClaimLineCMB As SqlCommandBuilder = New SqlClient.SqlCommandBuilder(ClaimLineDa) 'command builder for update command


        Dim ClaimLineDr As DataRow = Nothing

        ' Clearing leaves an empty table with the columns of tblEDILineItems, so the only row ever
        ' present later is at index 0, which the SetAdded calls rely on.
        ClaimLineDs.Tables(0).Clear()

        ' ClaimLineDr is the pending claim line; it stays detached from the table until a
        ' LoadDataRow copies its values in.
        ClaimLineDr = ClaimLineDs.Tables(0).NewRow

        ClaimLineDr("txtBatchNo") = "New"
        ClaimLineDr("dteUpdateDate") = Now
        ClaimLineDr("txtUpdateUser") = My.User.Name

        Dim i As Integer
        Dim SegmentArray() As Object
        Dim SegmentHolder As String = Nothing
        Dim NewLine As Boolean = True
        Dim SegmentGroupHolder As String = Nothing
        ' LineNumberCodes carries column-to-value pairs that are copied onto every row saved by
        ' the MOA scan, so earlier values repeat on each line; NewLine decides whether RFF values
        ' are added to it and is True until a LIN is read.
        Dim LineNumberCodes As New Dictionary(Of String, String)
        Dim SplitLength As Integer

        ' Processing resumes at xPlaceHolder, the index left by the previous reader; each entry of
        ' DirList is one segment whose data elements are separated by '+'.
        For i = xPlaceHolder To DirList.Length - 1
            SegmentArray = DirList(i).split("+")

            SegmentHolder = Trim(SegmentArray(0).ToString)   'array by character


            'remove mysterious n char at start of line
            SegmentHolder = SegmentHolder.TrimStart(Chr(10))

            SplitLength = Len(SegmentHolder)


            ' Only the last three characters are kept as the tag, so anything in front of it is
            ' dropped; for example 'XXDTM' has length 5, and Remove(0, 2) leaves 'DTM'.
            If SplitLength > 3 Then
                SegmentHolder = SegmentHolder.Remove(0, SplitLength - 3)
            End If
            Select Case SegmentHolder

                Case "CNT"

                    ' A CNT straight after UNS ends this group, and xPlaceHolder is set to the
                    ' preceding segment's index so the next reader starts there.
                    If SegmentGroupHolder = "UNS" Then
                        NewLine = True
                        xPlaceHolder = i - 1
                        Exit Sub
                    End If

                Case "UNH"


                    ' A UNH tag ends the method at once, leaving xPlaceHolder unchanged.
                    Exit Sub

                Case "UNZ"

                    ' The second element is added numerically to xUNZCounter through late-bound
                    ' conversion of the string.
                    xUNZCounter = xUNZCounter + SegmentArray(1)

                Case "DTM"


                    ' The DTM composite is qualifier:value:format; the qualifier picks the column
                    ' and ConvertDate turns value and format into the stored date.
                    Dim DTMArray As Object = SegmentArray(1).split(":")

                    Dim FieldName As String = EDIFunctions.GetQuailifiedField(DTMArray(0), SegmentHolder)

                    ClaimLineDr(FieldName) = EDIFunctions.ConvertDate(DTMArray(1), DTMArray(2))


                    ' A DTM begins a fresh set of carried values: whatever LineNumberCodes held is
                    ' dropped and NewLine is set so RFF values are collected again, and because
                    ' the dictionary is empty here the Add below cannot meet a duplicate key.
                    If LineNumberCodes.Keys.Count > 0 Then
                        LineNumberCodes.Clear()
                        NewLine = True
                    End If

                    LineNumberCodes.Add(FieldName, (EDIFunctions.ConvertDate(DTMArray(1), DTMArray(2)).ToString))

                Case "RFF"

                    Dim RFFArray As Object = SegmentArray(1).split(":")

                    Dim RFFCode As String = RFFArray(0)

                    Dim FieldName As String = EDIFunctions.GetQuailifiedField(RFFCode, SegmentHolder)

                    If RFFArray.length > 1 Then 'to handle err 8 error
                        ClaimLineDr(FieldName) = RFFArray(1)
                    Else
                        ClaimLineDr(FieldName) = "No PTN name supplied"
                    End If

                    ' RFF values are carried only while NewLine is True; an existing key is
                    ' replaced rather than added again, since Dictionary.Add throws on a duplicate
                    ' key.
                    If NewLine = True Then
                        If LineNumberCodes.ContainsKey(FieldName) Then
                            LineNumberCodes.Remove(FieldName)
                            LineNumberCodes.Add(FieldName, If(RFFArray.length > 1, RFFArray(1), "No PTN name supplied"))
                        Else
                            If RFFArray.length > 1 Then 'to handle err 8 error
                                LineNumberCodes.Add(FieldName, RFFArray(1))
                            Else
                                LineNumberCodes.Add(FieldName, "No PTN name supplied")
                            End If

                        End If
                    End If

                    ' A third element is read as a date composite: qualifier 285 sends it to
                    ' RFF_BirthDate, 287 to RFF_EndOfServiceDate, and any other qualifier writes
                    ' the date over the column chosen from the first element. For example
                    ' RFF+X:123+285:d:f stores 123 in the column for X and the converted d into
                    ' RFF_BirthDate.
                    If SegmentArray.Length = 3 Then

                        RFFArray = SegmentArray(2).split(":")

                        If RFFArray(0) = "285" Then
                            FieldName = "RFF_BirthDate"
                        End If
                        If RFFArray(0) = "287" Then
                            FieldName = "RFF_EndOfServiceDate"
                        End If

                        ClaimLineDr(FieldName) = EDIFunctions.ConvertDate(RFFArray(1), RFFArray(2))
                        If NewLine = True Then
                            If LineNumberCodes.ContainsKey(FieldName) Then
                                LineNumberCodes.Remove(FieldName)
                                LineNumberCodes.Add(FieldName, EDIFunctions.ConvertDate(RFFArray(1), RFFArray(2)))
                            Else
                                LineNumberCodes.Add(FieldName, EDIFunctions.ConvertDate(RFFArray(1), RFFArray(2)))
                            End If
                        End If
                    End If

                Case "FTX"


                    ' FTX uses element 1 as the qualifier and element 4 as the text, and unlike
                    ' RFF it is carried in LineNumberCodes whatever NewLine holds.
                    Dim FTXCode As String = SegmentArray(1)

                    Dim FieldName As String = EDIFunctions.GetQuailifiedField(FTXCode, SegmentHolder)

                    ClaimLineDr(FieldName) = SegmentArray(4)

                    If LineNumberCodes.ContainsKey(FieldName) Then
                        LineNumberCodes.Remove(FieldName)
                        LineNumberCodes.Add(FieldName, SegmentArray(4))
                    Else
                        LineNumberCodes.Add(FieldName, SegmentArray(4))
                    End If


                Case "LIN"

                    ' ReadGroup3 receives the same row, dataset, adapter and index; clearing
                    ' NewLine afterwards stops later RFF values from being carried onto subsequent
                    ' rows.
                    ReadGroup3(LineNumberCodes, DirList, SegmentArray, SegmentHolder, ClaimLineDr, ClaimLineDs, ClaimLineDa, SegmentGroupHolder, i)
                    NewLine = False

                Case "QTY"
                    Dim QTYArray As Object = SegmentArray(1).split(":")

                    Dim QTYCode As String = QTYArray(0)

                    Dim FieldName As String = EDIFunctions.GetQuailifiedField(QTYCode, SegmentHolder)


                    ' tTariffCode takes whatever RFF_TechnicianCode the row already holds, so that
                    ' RFF has to come before QTY; xLineNo counts quantities across calls and
                    ' numbers the line.
                    ClaimLineDr("tTariffCode") = ClaimLineDr("RFF_TechnicianCode")
                    ClaimLineDr(FieldName) = QTYArray(1)
                    xLineNo += 1
                    ClaimLineDr("nLineNo") = xLineNo

                Case "MOA"

                    ' The amount is component 1 of element 2, and it is also summed into
                    ' xValueCtr.
                    Dim MOAArray As Object = SegmentArray(2).split(":")

                    Dim FieldMoaName As String = SegmentArray(1)

                    Dim MoaFieldName As String = EDIFunctions.GetQuailifiedField(FieldMoaName, SegmentHolder) 'Convert to field name

                    ClaimLineDr(MoaFieldName) = MOAArray(1)
                    xValueCtr = xValueCtr + MOAArray(1)


                    ' Every segment after the MOA until LIN, RFF or CNT belongs to the same line;
                    ' the condition is first tested while SegmentHolder is still MOA, so the body
                    ' always runs at least once, and each pass reads one more segment by advancing
                    ' i.
                    Do Until SegmentHolder = "CNT" Or SegmentHolder = "RFF" Or SegmentHolder = "LIN"

                        i = i + 1  'This does move to next array
                        SegmentArray = DirList(i).Split("+")
                        SegmentHolder = Trim(SegmentArray(0).ToString)   'array by character
                        'code copied from above

                        'remove mysterious n char at start of line
                        SegmentHolder = SegmentHolder.TrimStart(Chr(10))

                        SplitLength = Len(SegmentHolder)


                        If SplitLength > 3 Then
                            SegmentHolder = SegmentHolder.Remove(0, SplitLength - 3)
                        End If

                        Dim SegmentGroupHolder2 As String = Nothing

                        Dim SegmentHolder2 As String = Nothing


                        Select Case SegmentHolder


                            Case "DTM"

                                Dim DTMArray As Object = SegmentArray(1).split(":")

                                MoaFieldName = EDIFunctions.GetQuailifiedField(DTMArray(0), SegmentHolder)


                                ' Remove returns False without throwing when the key is absent, so
                                ' this replaces or adds the date; NewLine is set so RFF values are
                                ' carried again.
                                LineNumberCodes.Remove(MoaFieldName)
                                LineNumberCodes.Add(MoaFieldName, EDIFunctions.ConvertDate(DTMArray(1), DTMArray(2)))

                                NewLine = True

                            Case "LIN"


                                ' The row is completed with fixed placeholder values and then the
                                ' carried LineNumberCodes, which overwrite any column they share
                                ' with the row.
                                ClaimLineDr("FK_EDIClaimInputID") = -1

                                ClaimLineDr("dteUpdateDate") = Now

                                ClaimLineDr("txtUpdateUser") = My.User.Name

                                ClaimLineDr("txtBatchNo") = "New"

                                ClaimLineDr("txtClaimNo") = "New"

                                For Each ClaimRecord In LineNumberCodes
                                    ClaimLineDr(ClaimRecord.Key) = ClaimRecord.Value
                                Next

                                ' LoadDataRow with True adds the values as an unchanged row, so
                                ' SetAdded on Rows(0) marks it for the command builder's INSERT;
                                ' without it Update would write nothing.
                                ClaimLineDs.Tables("ClaimLines").LoadDataRow(ClaimLineDr.ItemArray, True)

                                ClaimLineDs.Tables("ClaimLines").AcceptChanges()

                                ClaimLineDs.Tables("ClaimLines").Rows(0).SetAdded()

                                ' A failed insert is only reported in a message box, and reading
                                ' goes on with the next row.
                                Try
                                    ClaimLineDa.Update(ClaimLineDs.Tables("ClaimLines"))

                                Catch ex As Exception
                                    MsgBox("Claim Lines Error---- in File " & ex.Message)
                                End Try


                                ' The table is emptied again and a new pending row is started
                                ' before ReadGroup3 reads the next line.
                                ClaimLineDs.Tables("ClaimLines").Clear()

                                ClaimLineDr = ClaimLineDs.Tables("ClaimLines").NewRow
                                ReadGroup3(LineNumberCodes, DirList, SegmentArray, SegmentHolder, ClaimLineDr, ClaimLineDs, ClaimLineDa, SegmentGroupHolder, i)


                                ' Unless SegmentGroupHolder is QTY and SegmentHolder is LIN at
                                ' this point, the outer For is left and xPlaceHolder records the
                                ' current index.
                                If Not (SegmentGroupHolder = "QTY" And SegmentHolder = "LIN") Then
                                    Exit For
                                End If


                            Case "RFF"

                                'Go back one step since we read the next segment already
                                i = i - 1
                                ' Because of the step back, the outer Select handles this RFF
                                ' again on the next pass, writing into the fresh row created
                                ' below.
                                ClaimLineDr("FK_EDIClaimInputID") = -1

                                ClaimLineDr("dteUpdateDate") = Now

                                ClaimLineDr("txtUpdateUser") = My.User.Name

                                ClaimLineDr("txtBatchNo") = "New"

                                ClaimLineDr("txtClaimNo") = "New"

                                For Each ClaimRecord In LineNumberCodes
                                    ClaimLineDr(ClaimRecord.Key) = ClaimRecord.Value

                                Next

                                ClaimLineDs.Tables("ClaimLines").LoadDataRow(ClaimLineDr.ItemArray, True)

                                ClaimLineDs.Tables("ClaimLines").AcceptChanges()

                                ClaimLineDs.Tables("ClaimLines").Rows(0).SetAdded()

                                Try
                                    ClaimLineDa.Update(ClaimLineDs.Tables("ClaimLines"))

                                Catch ex As Exception
                                    MsgBox("Claim Lines ---- " & ex.Message)
                                End Try

                                ClaimLineDs.Tables("ClaimLines").Clear()

                                ClaimLineDr = ClaimLineDs.Tables("ClaimLines").NewRow


                            Case "FTX"

                                ' Free text found inside the line goes only onto the pending row,
                                ' not into LineNumberCodes, so it is not repeated on later rows.
                                SegmentGroupHolder2 = SegmentArray(1)

                                'Write the lines field to fields
                                Dim FieldName As String = EDIFunctions.GetQuailifiedField(SegmentGroupHolder2, SegmentHolder)

                                ClaimLineDr(FieldName) = SegmentArray(4)


                            Case "PAT"


                                ' PAT takes its value from component 1 of element 6, and TAX below
                                ' takes component 4 of element 7; both use element 1 as the
                                ' qualifier.
                                Dim PATArray As Object = SegmentArray(6).split(":")

                                SegmentGroupHolder2 = SegmentArray(1)

                                Dim FieldName As String = EDIFunctions.GetQuailifiedField(SegmentGroupHolder2, SegmentHolder) 'Convert to field name

                                ClaimLineDr(FieldName) = PATArray(1)


                            Case "TAX"

                                SegmentGroupHolder2 = SegmentArray(1)

                                Dim FieldName As String = EDIFunctions.GetQuailifiedField(SegmentGroupHolder2, SegmentHolder)
                                Dim TAXArray As Object = SegmentArray(7).split(":")

                                ClaimLineDr(FieldName) = TAXArray(4)

                            Case "CNT"

                                Dim CNTArray As Object = SegmentArray(1).split(":")


                                ' Only CNT qualifiers 25, 26 and 27 add element 2 to
                                ' xTotClaimValue, but the row is saved for any CNT, which also
                                ' ends the scan.
                                If CNTArray(0) = 25 Or CNTArray(0) = 26 Or CNTArray(0) = 27 Then

                                    xTotClaimValue = xTotClaimValue + SegmentArray(2) 'sort out contrl count

                                End If

                                ClaimLineDr("FK_EDIClaimInputID") = -1

                                ClaimLineDr("txtBatchNo") = "New"

                                ClaimLineDr("txtClaimNo") = "New"

                                ClaimLineDr("dteUpdateDate") = Now

                                ClaimLineDr("txtUpdateUser") = My.User.Name


                                For Each ClaimRecord In LineNumberCodes
                                    ClaimLineDr(ClaimRecord.Key) = ClaimRecord.Value

                                Next

                                ClaimLineDs.Tables("ClaimLines").LoadDataRow(ClaimLineDr.ItemArray, True)

                                ClaimLineDs.Tables("ClaimLines").AcceptChanges()

                                ClaimLineDs.Tables("ClaimLines").Rows(0).SetAdded()

                                Try
                                    ClaimLineDa.Update(ClaimLineDs.Tables("ClaimLines"))

                                Catch ex As Exception
                                    MsgBox("Claim Lines Error---- in File " & ex.Message)
                                End Try


                                ClaimLineDs.Tables("ClaimLines").Clear()

                                ClaimLineDr = ClaimLineDs.Tables("ClaimLines").NewRow

                        End Select

                        SegmentHolder2 = SegmentGroupHolder2


                    Loop


            End Select

            ' SegmentGroupHolder keeps the previous tag for the CNT-after-UNS test; after a MOA
            ' scan it holds the tag that ended the scan.
            SegmentGroupHolder = SegmentHolder

        Next

        ' When the loop runs to the end, i equals DirList.Length, so a following reader starts
        ' past the last segment; after Exit For it is the index where this group stopped.
        xPlaceHolder = i


    End Sub

End Class
