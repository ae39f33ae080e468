Imports W = DocumentFormat.OpenXml.Wordprocessing

Partial Public Class WordDocCreator

    ''' <summary>
    ''' Writes strProvLetter &amp; xFileName &amp; ".docx". xDetArr holds eight values per claim line
    ''' (marker, service date, patient, tariff, ICD, amount, error code, reason).
    ''' </summary>
    Public Shared Sub CreateProviderLetter(ByVal xProvArr As ArrayList, ByVal xClaimArr As ArrayList, ByVal xDetArr As ArrayList, ByVal xDescArr As ArrayList, ByVal xFileName As String)
        ' Paragraphs and tables appear in the letter in the order these calls append them to the
        ' body. SaveLetter then wraps the body in a new document.
        Dim xBody As New W.Body
        AddLetterHead(xBody, "Claim Rejection Letter", xProvArr)
        ' The claim values come from fixed positions: 1 is the member number, 3 and 2 are joined
        ' with " - ", and 0 is the received date. CellText turns a Date into yyyy/MM/dd text.
        AddPara(xBody, "Member number: " & CellText(xClaimArr(1)) & "    Patient: " & CellText(xClaimArr(3)) & " - " & CellText(xClaimArr(2)), False)
        AddPara(xBody, "Claims received: " & CellText(xClaimArr(0)), False)
        AddPara(xBody, "The claim lines below were processed with the errors shown:", False)
        ' There are seven headers and eight values per group, so AddTable drops the first value of
        ' each group. For example, values 0 to 7 give one row made from values 1 to 7.
        AddTable(xBody, New String() {"Service Date", "Patient", "Tariff", "ICD", "Amount", "Error Code", "Reason"}, xDetArr, 8)
        AddDescriptions(xBody, xDescArr)
        ' No separator is added between the setting and the name, so strProvLetter must supply any
        ' folder separator.
        SaveLetter(xBody, My.Settings.strProvLetter & xFileName & ".docx")
    End Sub

    ''' <summary>
    ''' Writes strProvLetter &amp; xFileName &amp; ".docx". xClaimArr adds the PA number and scheme
    ''' code at 5 and 6; xDetArr holds nine values per line; non-empty xText1 and xText2 are added
    ''' as paragraphs.
    ''' </summary>
    Public Shared Sub CreatePAProviderLetter(ByVal xProvArr As ArrayList, ByVal xClaimArr As ArrayList, ByVal xDetArr As ArrayList, ByVal xDescArr As ArrayList, ByVal xFileName As String, ByVal xText1 As String, ByVal xText2 As String)
        Dim xBody As New W.Body
        AddLetterHead(xBody, "Pre-Authorisation Letter", xProvArr)
        AddPara(xBody, "Pre-authorisation number: " & CellText(xClaimArr(5)) & "    Scheme: " & CellText(xClaimArr(6)), False)
        AddPara(xBody, "Member number: " & CellText(xClaimArr(1)) & "    Patient: " & CellText(xClaimArr(3)) & " - " & CellText(xClaimArr(2)), False)
        AddPara(xBody, "Received: " & CellText(xClaimArr(0)), False)
        ' There are eight headers and nine values per line, so each line's first value is dropped
        ' in the same way.
        AddTable(xBody, New String() {"Patient", "Tariff", "Tooth", "Units", "ICD", "Amount", "Benefit", "Error"}, xDetArr, 9)
        ' Len of Nothing is 0, so a missing text adds no paragraph.
        If Len(xText1) > 0 Then AddPara(xBody, xText1, False)
        If Len(xText2) > 0 Then AddPara(xBody, xText2, False)
        AddDescriptions(xBody, xDescArr)
        SaveLetter(xBody, My.Settings.strProvLetter & xFileName & ".docx")
    End Sub

    ''' <summary>
    ''' Writes the switch error attachment at xDocPath: five values per header error and seven per
    ''' detail error, as MakeAttachement builds them.
    ''' </summary>
    Public Shared Sub CreateSwitchLetter(ByVal xSwitchName As String, ByVal arHeaders As ArrayList, ByVal arDetails As ArrayList, ByVal xDocPath As String, ByVal xFile As String)
        Dim xBody As New W.Body
        AddPara(xBody, "Posting errors for " & xSwitchName, True)
        AddPara(xBody, Format(Now, "dd MMMM yyyy"), False)
        ' Each table is added only when it has values. If both lists are empty, the file still
        ' gets written with just the heading and the date.
        If arHeaders.Count > 0 Then
            AddPara(xBody, "The following claim/s could not be posted from file " & xFile, False)
            ' Five headers match groups of five, so no value is skipped: for the group at i, j
            ' runs from i to i + 4.
            AddTable(xBody, New String() {"Batch Number", "Interchange Number", "Fenritro Error Code", "Incorrect No", "Description"}, arHeaders, 5)
        End If
        If arDetails.Count > 0 Then
            AddPara(xBody, "The following claim line/s could not be posted from file " & xFile, False)
            AddTable(xBody, New String() {"Interchange Number", "Tariff", "Dependant No", "Patient", "Amount", "Error Code", "Description"}, arDetails, 7)
        End If
        SaveLetter(xBody, xDocPath)
    End Sub

    Private Shared Function CellText(ByVal xValue As Object) As String
        ' TypeOf is False for Nothing, and Convert.ToString(Nothing) gives "", so an empty value
        ' prints as a blank cell.
        If TypeOf xValue Is Date Then Return Format(xValue, "yyyy/MM/dd")
        Return Convert.ToString(xValue)
    End Function

    Private Shared Sub AddPara(ByVal xBody As W.Body, ByVal xText As String, ByVal xBold As Boolean)
        ' Preserve keeps any leading and trailing spaces of the text in the saved run.
        Dim xRun As New W.Run(New W.Text(xText) With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve})
        ' RunProperties must be a run's first child, so it is prepended in front of the text.
        ' FontSize counts half-points, so 28 is 14 point.
        If xBold Then xRun.PrependChild(New W.RunProperties(New W.Bold, New W.FontSize With {.Val = "28"}))
        xBody.AppendChild(New W.Paragraph(xRun))
    End Sub

    Private Shared Sub AddLetterHead(ByVal xBody As W.Body, ByVal xHeading As String, ByVal xProvArr As ArrayList)
        AddPara(xBody, xHeading, True)
        AddPara(xBody, Format(Now, "dd MMMM yyyy"), False)
        For Each xLine As Object In xProvArr
            AddPara(xBody, CellText(xLine), False)
        Next
        ' The empty paragraph leaves a blank line between the address block and the letter body.
        AddPara(xBody, "", False)
    End Sub

    ''' <summary>
    ''' One row per xGroup values; when xGroup is one more than the headers, each group's first
    ''' value (the "ClaimLine n" marker) is left out.
    ''' </summary>
    Private Shared Sub AddTable(ByVal xBody As W.Body, ByVal xHeaders() As String, ByVal xValues As ArrayList, ByVal xGroup As Integer)
        Dim xTable As New W.Table(New W.TableProperties(New W.TableBorders( _
            New W.TopBorder With {.Val = W.BorderValues.Single, .Size = 4}, New W.LeftBorder With {.Val = W.BorderValues.Single, .Size = 4}, _
            New W.BottomBorder With {.Val = W.BorderValues.Single, .Size = 4}, New W.RightBorder With {.Val = W.BorderValues.Single, .Size = 4}, _
            New W.InsideHorizontalBorder With {.Val = W.BorderValues.Single, .Size = 4}, New W.InsideVerticalBorder With {.Val = W.BorderValues.Single, .Size = 4})))
        Dim xGrid As New W.TableGrid
        Dim xRow As New W.TableRow
        For Each xHeader As String In xHeaders
            ' Widths are in twentieths of a point, and the 9000 is split by integer division. For
            ' example, seven headers give 1285 each.
            xGrid.AppendChild(New W.GridColumn With {.Width = CStr(9000 \ xHeaders.Length)})
            xRow.AppendChild(New W.TableCell(New W.Paragraph(New W.Run(New W.RunProperties(New W.Bold), New W.Text(xHeader)))))
        Next
        xTable.AppendChild(xGrid)
        xTable.AppendChild(xRow)
        Dim i As Integer
        ' The bound Count - xGroup lets only whole groups start a row, and any values left over at
        ' the end are dropped. For example, 17 values in groups of 8 give rows at i = 0 and 8. An
        ' empty list gives only the header row.
        For i = 0 To xValues.Count - xGroup Step xGroup
            xRow = New W.TableRow
            Dim j As Integer
            ' j starts xHeaders.Length values before the group's end, so a group uses only its
            ' last values. With groups of 8 and 7 headers, i = 8 gives j from 9 to 15.
            For j = i + xGroup - xHeaders.Length To i + xGroup - 1
                xRow.AppendChild(New W.TableCell(New W.Paragraph(New W.Run(New W.Text(CellText(xValues(j)))))))
            Next
            xTable.AppendChild(xRow)
        Next
        xBody.AppendChild(xTable)
    End Sub

    Private Shared Sub AddDescriptions(ByVal xBody As W.Body, ByVal xDescArr As ArrayList)
        ' Without descriptions, no blank line or heading is added.
        If xDescArr.Count = 0 Then Exit Sub
        AddPara(xBody, "", False)
        AddPara(xBody, "Error descriptions:", False)
        For Each xDesc As Object In xDescArr
            AddPara(xBody, CellText(xDesc), False)
        Next
    End Sub

    Private Shared Sub SaveLetter(ByVal xBody As W.Body, ByVal xPath As String)
        ' The Using block disposes the package, which writes the file to xPath and closes it.
        Using xDoc As DocumentFormat.OpenXml.Packaging.WordprocessingDocument = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Create(xPath, DocumentFormat.OpenXml.WordprocessingDocumentType.Document)
            ' The main part has to be added before its Document can be set, and Save writes that
            ' part into the package.
            xDoc.AddMainDocumentPart().Document = New W.Document(xBody)
            xDoc.MainDocumentPart.Document.Save()
        End Using
    End Sub
End Class
