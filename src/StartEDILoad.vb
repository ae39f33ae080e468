''' <summary>
''' Works through every file in the strFileDir folder, one at a time. Each file gets a row in a
''' local Confirmations table and is read and checked through ReadEDIFACT. Its stored batch number
''' is looked up by file name for the line check, and the file is then moved to strBackupDir. The
''' wait cursor stays up for the whole pass.
''' </summary>
Public Class StartEDILoad
    Shared Sub Start()
        Cursor.Current = Cursors.WaitCursor
        Dim xConfirmDS As DataSet

        Dim xDIR As New System.IO.DirectoryInfo(My.Settings.strFileDir)
        Dim xFile As System.IO.FileInfo
        Dim xDInfo As System.IO.FileInfo() = xDIR.GetFiles()
        xConfirmDS = New DataSet
        With xConfirmDS
            .Tables.Add("Confirmations")
            .Tables("Confirmations").Columns.Add("txtFileName")
            .Tables("Confirmations").Columns.Add("txtSwitchID")
            .Tables("Confirmations").Columns.Add("txtEDIMessage")
            .Tables("Confirmations").Columns.Add("numClaimCount")
            .Tables("Confirmations").Columns.Add("txtClaimTotal")
        End With

        Dim xRow As DataRow
        For Each xFile In xDInfo
            xRow = xConfirmDS.Tables("Confirmations").NewRow
            xRow.Item("txtFileName") = xFile
            ReadEDIFACT.ReadIntoMain(xFile.Name, xRow)
            ReadEDIFACT.CheckHeaderErr(xFile.Name, String.Empty, False)
            Dim xResultBatchNo As String = EDIFunctions.bdQuickFind(My.Settings.conSTR, "txtFileName", xFile.Name, "EDIClaimInput", , , "txtBatchNo")
            ' The lookup result is split on "|" and its second part goes to CheckLineErr, so a
            ' result with no "|" makes xData(1) throw.
            Dim xData() As Object = xResultBatchNo.Split("|")
            ReadEDIFACT.CheckLineErr(String.Empty, CStr(xData(1)))

            ' MoveTo fails if the target already exists, so an earlier backup copy with the same
            ' name is deleted first; the paths are joined by plain concatenation, so strBackupDir
            ' needs its trailing separator.
            If System.IO.File.Exists(My.Settings.strBackupDir & xFile.Name) = True Then
                System.IO.File.Delete(My.Settings.strBackupDir & xFile.Name)
                xFile.MoveTo(My.Settings.strBackupDir & xFile.Name)
            Else
                xFile.MoveTo(My.Settings.strBackupDir & xFile.Name)
            End If
            xConfirmDS.Tables("Confirmations").Rows.Add(xRow)
        Next
        Cursor.Current = Cursors.Arrow
    End Sub
End Class
