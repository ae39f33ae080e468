' Main window of an EDIFACT claims tool. After a modal login it limits controls by authentication
' and numeric role, and its buttons and menus pass work to other modules for FTP checks, import,
' posting, validation, reports and letters. The import path reads each file in the input folder
' into one confirmation row, builds an error attachment through GetErrors, MakeAttachement and the
' two row formatters, moves the file to backup, then sends every confirmation in one call. Other
' handlers work directly on the claims tables: removing duplicate claim errors, recalculating line
' amounts for a batch, and deleting today's imported batches. Most batch actions share tb_BatchNo
' and its "20" check.
Option Infer Off
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail
Imports System.Security.Principal


Public Class Form1
    Private Const q As String = "'"

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Records a "LogOff" action for the current user in the conSTR database whenever the
        ' window closes, whatever the login outcome was.
        iToothSharedCode.Security.LogUserAction(My.Settings.conSTR, "renleFen", My.User.Name, "LogOff")
    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The login dialog is modal, so the authentication check below sees the principal it
        ' leaves in place.
        My.Forms.LoginForm1.ShowDialog()
        If My.User.IsAuthenticated Then
            Dim bOnline As Boolean = False
            ' Deployment.CurrentVersion exists only in a ClickOnce-deployed run.
            If System.Diagnostics.Debugger.IsAttached = False Then
                ' Outside the debugger the caption gets the deployed version only in a
                ' network-deployed run; a locally started release build keeps the plain caption.
                If My.Application.IsNetworkDeployed Then Me.Text = Me.Text & " Version - " & My.Application.DeployedVersion()
                bOnline = False
            Else
                Me.Text = Me.Text & " Version - In Debug Mode"
                ' Under the debugger the user name is also shown in ss_UserLabel, which the
                ' release path leaves untouched.
                Me.ss_UserLabel.Text = My.User.Name
                bOnline = True
            End If
            Me.ToolStripStatusLabel1.Text = My.User.Name
        Else
            Me.ToolStripStatusLabel1.Text = "Guest"
            Dim ctl As Control
            ' A guest has every control disabled. Only the menu strip is re-enabled, with its
            ' About item; settings, errors and reporting stay disabled.
            For Each ctl In Me.Controls
                Dim s As String = ctl.GetType.ToString
                ctl.Enabled = False
            Next
            Me.MenuStrip2.Enabled = True
            Me.ManageSettingsToolStripMenuItem2.Enabled = False
            Me.ManageErrorsToolStripMenuItem1.Enabled = False
            Me.ReportingToolStripMenuItem2.Enabled = False
            Me.AdHocFunctionsToolStripMenuItem.Enabled = False
            Me.AboutToolStripMenuItem2.Enabled = True
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        ' Every file in strFileDir is taken, with no extension filter, and the progress bar
        ' advances one step per file.
        Dim strSourceDir As New DirectoryInfo(My.Settings.strFileDir)
        Dim fileList As FileInfo() = strSourceDir.GetFiles
        Me.From1_ProgBar.Visible = True
        Me.From1_ProgBar.Minimum = 0
        Me.From1_ProgBar.Maximum = fileList.Length
        Me.From1_ProgBar.Value = 0
        Me.Form1_ProbarLbl1.Text = "Importing Files from EDIFACT folders ...."
        Me.Form1_ProbarLbl1.Refresh()

        ' The Confirmations table is built fresh for each run and collects one row per imported
        ' file; it is the only input to SendConfirmation at the end. Columns are added by name
        ' only, so each holds strings.
        Dim ErrDataSet As New DataSet
        ErrDataSet.Tables.Add("Confirmations")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtFileName")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtSwitchID")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtEDIMessage")
        ErrDataSet.Tables("Confirmations").Columns.Add("numClaimCount")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtClaimTotal")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtConfirmType")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtMailTo")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtMailCC")
        ErrDataSet.Tables("Confirmations").Columns.Add("txtAttachement")

        For Each File As FileInfo In fileList
            Me.Form1_ProbarLbl1.Text = "Importing Files from EDIFACT folders ...." & File.Name
            Me.Form1_ProbarLbl1.Refresh()
            Dim ds As DataRow
            ds = ErrDataSet.Tables("Confirmations").NewRow
            ds("txtFileName") = File
            ds("txtAttachement") = ""
            ' ReadIntoMain is given the new row; the switch ID and EDI message read back below
            ' come from it. txtAttachement starts empty, so a file with no usable switch or no
            ' errors is confirmed without an attachment.
            ReadEDIFACT.ReadIntoMain(File.Name, ds)
            Dim strSwitchInfo As String = ReadEDIFACT.MNS(ds("txtSwitchID"))
            If String.IsNullOrEmpty(strSwitchInfo) = False Then
                ' The lookup returns a "|"-separated string; indices 1 and 2 are passed on as the
                ' attachment format and switch name, in the order the two field names are
                ' requested here.
                strSwitchInfo = EDIFunctions.bdQuickFind(My.Settings.conSTR, "tSwitchID", strSwitchInfo, "tblSwitchInfo", "", "", "txtAttachmentFormat", "tSwitchName")
            End If
            ' An empty lookup result, or one containing "None", means no attachment is built for
            ' this file.
            If String.IsNullOrEmpty(strSwitchInfo) Or strSwitchInfo.Contains("None") Then
            Else
                Dim arSwitchInfo = strSwitchInfo.Split("|")
                Dim sErrorReport As String = CStr(GetErrors(File.Name, Trim(arSwitchInfo(1).ToString), Trim(arSwitchInfo(2).ToString)))
                ds("txtAttachement") = sErrorReport
                ' A non-empty path from GetErrors means a report was written, so the confirmation
                ' text is extended to point to it.
                If String.IsNullOrEmpty(sErrorReport) = False Then
                    ds("txtEDIMessage") = ds("txtEDIMessage") & " but with errors - See attachment"
                End If
            End If
            ' The row is added before the move, so a file that fails to move is still confirmed in
            ' this run but stays in the input folder and is read again next time.
            ErrDataSet.Tables("Confirmations").Rows.Add(ds)
            Try
                ' strBackupDir is joined by plain concatenation and must end with a path
                ' separator; MoveTo throws when the backup folder already holds a file of that
                ' name, which lands in the message below.
                File.MoveTo(My.Settings.strBackupDir & File.Name)
            Catch ex As Exception
                MsgBox("Edifact Reader Msg 2 - " & File.Name & "  --- " & ex.Message, MsgBoxStyle.OkOnly, Me.Text)
            End Try
            Me.From1_ProgBar.Value = Me.From1_ProgBar.Value + 1
        Next
        Me.Form1_ProbarLbl1.Text = "Create and sending confirmation emails"
        Me.Form1_ProbarLbl1.Refresh()
        ' All confirmations go out in one call after every file has been handled.
        frmManageSettings.SendConfirmation(ErrDataSet, False)
        Me.Cursor = Cursors.Arrow
        Me.Form1_ProbarLbl2.Text = "Done"
        Me.Form1_ProbarLbl2.Refresh()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor
        ' "Switch" selects which FTP directory ReadFTPDir checks; the BHF menu item calls the same
        ' method with "BHF".
        FTPChecker.FTPCheckerMainClass.ReadFTPDir("Switch")
        Me.Cursor = Cursors.Arrow
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Cursor = Cursors.WaitCursor
        ReadEDIFACT.PostClaims()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Cursor = Cursors.WaitCursor
        ' Any text containing "20" (a batch number of this century, yyyy/n-C) is accepted as a batch
        ' number. Anything else, the prompt text included, is refused and the box is highlighted.
        If tb_BatchNo.Text.Contains("20") Then
            ' The header check runs before the line check for the same batch, both with an empty
            ' first argument.
            ReadEDIFACT.CheckHeaderErr("", tb_BatchNo.Text, False)
            ReadEDIFACT.CheckLineErr("", tb_BatchNo.Text)
        Else
            MsgBox("You must enter a batch Number", MsgBoxStyle.OkOnly, Me.Text)
            tb_BatchNo.BackColor = Color.LightPink
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim f As frmMove2FTP = New frmMove2FTP()
        f.Show()
    End Sub


    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Me.Cursor = Cursors.WaitCursor
        If tb_BatchNo.Text.Contains("20") Then
            Dim sBatchNo As String = tb_BatchNo.Text
            ' The batch number is passed unquoted here, unlike the scheme rule call in
            ' Button11_Click.
            RunClinicalRuleValidation.ClinValidation.RunClinValidation(My.Settings.conClaims, sBatchNo, 0, True, 0, Nothing, Nothing, Nothing)
            MsgBox("Clinical Rule Validation Done", MsgBoxStyle.OkOnly, Me.Text)
        Else
            MsgBox("You must enter a batch Number", MsgBoxStyle.OkOnly, Me.Text)
            tb_BatchNo.BackColor = Color.LightPink
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Me.Cursor = Cursors.WaitCursor
        If tb_BatchNo.Text.Contains("20") Then
            ITooth_Reports.rptClass.ExportBatchReport(tb_BatchNo.Text, False)
        Else
            MsgBox("You must enter a batch Number", MsgBoxStyle.OkOnly, Me.Text)
            tb_BatchNo.BackColor = Color.LightPink
        End If
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Me.Cursor = Cursors.WaitCursor
        Me.From1_ProgBar.Visible = True
        ' The progress bar is shown while the member update runs and hidden only after the
        ' completion message is dismissed.
        RENMEZAImports.NewAddMember(False)
        Me.Cursor = Cursors.Arrow
        MsgBox("Update completed normally", MsgBoxStyle.OkOnly, Me.Text)
        Me.From1_ProgBar.Visible = False
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Me.Cursor = Cursors.WaitCursor
        RENMEZAImports.ReadOrthoFiles()
        Me.Cursor = Cursors.Arrow
    End Sub


    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Me.Cursor = Cursors.WaitCursor
        If tb_BatchNo.Text.Contains("20") Then
            ' The batch number is passed as a quoted SQL literal: a batch B reaches the callee as
            ' 'B' with the single quotes included.
            RunClinicalRuleValidation.SchemeLimitations.RunSchemeLimitiations(My.Settings.conClaims, "'" & tb_BatchNo.Text & "'", 0)
            MsgBox("Scheme rule validation done", MsgBoxStyle.OkOnly, Me.Text)
        Else
            MsgBox("You must enter a batch Number", MsgBoxStyle.OkOnly, Me.Text)
            tb_BatchNo.BackColor = Color.LightPink
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Dim f As frmStartClaimOutput = New frmStartClaimOutput()
        f.Show()
    End Sub


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.Cursor = Cursors.WaitCursor
        RENMEZAImports.ReadAuthFiles()
        Me.Cursor = Cursors.Arrow
    End Sub


    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        'First Fix Errors
        Dim ds As New DataSet
        ' FixClaimErr supplies the header, detail and error-code combinations whose rows in
        ' tblClaimErr are reduced to one each below.
        Dim cnMain As SqlConnection = New SqlConnection(My.Settings.conClaims)
        Dim daMain As SqlDataAdapter = New SqlDataAdapter("Select * From  FixClaimErr", cnMain)
        daMain.Fill(ds, "Errors")
        Dim nFixCount As Integer = ds.Tables("Errors").Rows.Count
        For j As Integer = 0 To nFixCount - 1
            ' "errors" resolves to the table filled as "Errors" because DataSet table lookup falls
            ' back to a case-insensitive match; the same applies to "fixError" below.
            Dim nHdrID As Integer = CInt(ds.Tables("errors").Rows(j).Item("FK_ClaimHeaderID"))
            Dim nDtlID As Integer = CInt(ds.Tables("errors").Rows(j).Item("FK_ClaimDetailID"))
            Dim sErrCode As String = CStr(ds.Tables("errors").Rows(j).Item("tErrCode"))
            Dim GetErrorSQL As String = "Select * from tblClaimErr where FK_ClaimHeaderID = @HdrID and FK_ClaimDetailID = @DtlID and tErrCode = @ErrCode"
            Dim DaFixErr As New SqlDataAdapter(GetErrorSQL, cnMain)
            DaFixErr.SelectCommand.Parameters.AddWithValue("@HdrID", nHdrID)
            DaFixErr.SelectCommand.Parameters.AddWithValue("@DtlID", nDtlID)
            DaFixErr.SelectCommand.Parameters.AddWithValue("@ErrCode", sErrCode)
            ' The command builder generates the DELETE that Update uses for the rows marked
            ' deleted in the inner loop.
            Dim cbFixErr As New SqlCommandBuilder(DaFixErr)
            ' Fill appends to FixError, which is why the table is cleared at the end of each pass;
            ' otherwise index 0 would keep pointing at an earlier combination's row.
            DaFixErr.Fill(ds, "FixError")
            Dim nFixErrCount As Integer = ds.Tables("FixError").Rows.Count
            ' Starting at 1 keeps the first matching row and marks every later one deleted: three
            ' rows for the same header, detail and code leave one after Update. With zero or one
            ' match nothing is deleted.
            For i As Integer = 1 To nFixErrCount - 1
                ds.Tables("FixError").Rows(i).Delete()
            Next
            DaFixErr.Update(ds, "fixError")
            ds.Tables("FixError").Clear()
        Next

    End Sub


    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Dim f As frmModifier = New frmModifier()
        f.Show()
    End Sub


    Private Sub tb_BatchNo_Enter(sender As System.Object, e As System.EventArgs) Handles tb_BatchNo.Enter
        ' On focus, text not starting with "2", such as prompt text, is cleared so the user types
        ' into an empty box; a batch number already entered is kept.
        If tb_BatchNo.Text.StartsWith("2") Then
        Else
            tb_BatchNo.Text = String.Empty
        End If
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        If Me.tb_BatchNo.Text.Contains("20") Then
            Dim x As Integer
            ' Yes produces provider letters for claims and No produces them for
            ' pre-authorisations, both for the entered batch.
            x = MsgBox("Do provider letters for Claims - Click Yes or do provider letters for Pre-Auth's (Click No)", MsgBoxStyle.YesNo)
            If x = MsgBoxResult.Yes Then
                WordDocCreator.ProvLetterDriver(tb_BatchNo.Text)
            Else
                WordDocCreator.ProvPALetterDriver(tb_BatchNo.Text)
            End If

        Else
            MsgBox("You must enter a batch Number", MsgBoxStyle.OkOnly, Me.Text)
            tb_BatchNo.BackColor = Color.LightPink
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem2.Click
        Dim f As MyAbout = New MyAbout()
        f.Show()
    End Sub

    Private Sub ManageSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ManageSettingsToolStripMenuItem2.Click
        Dim f As frmManageSettings = New frmManageSettings()
        f.Show()
    End Sub


    Private Sub ViewErrorsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewErrorsToolStripMenuItem2.Click
        Dim f As frmEDIErrors = New frmEDIErrors()
        f.Show()
    End Sub

    Private Sub ReportingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReportingToolStripMenuItem2.Click
        Dim f As New ITooth_Reports.frmReportSelector
        f.Show()
    End Sub

    Private Sub ResubmitErrorsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ResubmitErrorsToolStripMenuItem.Click
        Dim f As frmResubmit = New frmResubmit()
        f.Show()
    End Sub

    Private Sub ctx_Close_Click(sender As System.Object, e As System.EventArgs) Handles ctx_Close.Click
        Me.RichTextBox1.Visible = False
    End Sub

    Private Sub ctx_Print_Click(sender As System.Object, e As System.EventArgs) Handles ctx_Print.Click
        MsgBox("This option is not functional as yet.  Use Ctlr-C and paste into Notepad")
    End Sub

    ''' <summary>
    ''' Looks up header-level and line-level posting errors for one file, by file name, in two views
    ''' on conSTR. When both are empty it returns "" and no attachment is made; otherwise it returns
    ''' what MakeAttachement returns, an attachment path or "" on failure. A null file name is
    ''' queried as an empty string. The function has no As clause, so its result is an Object that
    ''' Button1_Click converts with CStr.
    ''' </summary>
    Public Shared Function GetErrors(ByVal xFile As String, ByVal xDocType As String, ByVal xSwitchName As String)
        Dim sErrDS As New DataSet
        Dim sSQL As String = "Select * from lstErrorsHeader where txtFileName = @FileName"
        Dim cnErrors As SqlConnection = New SqlConnection(My.Settings.conSTR)
        Dim cmdErrors As SqlCommand = New SqlCommand(sSQL, cnErrors)
        Dim daErrors As SqlDataAdapter = New SqlDataAdapter(sSQL, cnErrors)
        daErrors.SelectCommand.Parameters.AddWithValue("@FileName", If(xFile, String.Empty))
        daErrors.Fill(sErrDS, "HeaderErrors")
        Dim da1Errors As SqlDataAdapter
        sSQL = "Select * from lstDetailErrorsOnly where txtFileName = @FileName"
        da1Errors = New SqlDataAdapter(sSQL, cnErrors)
        da1Errors.SelectCommand.Parameters.AddWithValue("@FileName", If(xFile, String.Empty))
        da1Errors.Fill(sErrDS, "DetailErrors")
        If sErrDS.Tables("HeaderErrors").Rows.Count = 0 And sErrDS.Tables("DetailErrors").Rows.Count = 0 Then
            cnErrors.Close()
            sErrDS.Dispose()
            Return ""
        End If
        cnErrors.Close()
        Return MakeAttachement(sErrDS, xFile, xDocType, xSwitchName)
    End Function


    ''' <summary>
    ''' Writes the errors to a file in strSwitchAttachements in the format named by xDocType and
    ''' returns its path. "Text" builds a tab-aligned plain report; "Word" passes flat lists to
    ''' CreateSwitchLetter; any other value matches no case and "" is returned. An exception
    ''' anywhere shows a message and returns "".
    ''' </summary>
    Public Shared Function MakeAttachement(ByVal ds As DataSet, ByVal xFile As String, ByVal xDocType As String, ByVal xSwitchName As String)
        Dim strAttach As String = String.Empty
        Try
            Select Case xDocType
                Case "Text"
                    ' Dots in the file name become "__", so "claims.edi" gives
                    ' "claims__edi_FenritroPostingError.txt". strSwitchAttachements must end with
                    ' a path separator.
                    strAttach = My.Settings.strSwitchAttachements & xFile.Replace(".", "__") & "_FenritroPostingError.txt"
                    Dim strError As String = String.Empty
                    If ds.Tables("HeaderErrors").Rows.Count > 0 Then
                        ' The header section has one title line, one column heading line and then
                        ' one formatted line per header error.
                        strError = "The following claim/s could not be posted from file " & xFile.ToString & vbCrLf
                        strError = strError & "Batch Number" & vbTab & vbTab & "Interchange Number" & vbTab & "Fenritro Error Code" & vbTab & "Incorrect No" & vbTab & "Description" & vbCrLf
                        For Each dr As DataRow In ds.Tables("HeaderErrors").Rows
                            Dim dHeaderList As New ArrayList
                            dHeaderList.Add(dr("Msg_BatchNo"))
                            dHeaderList.Add(dr("Interchange_Number"))
                            dHeaderList.Add(dr("txtErrCode"))
                            ' The fourth column depends on the error code: 952 and 953 show the
                            ' supplier number, 950 and 951 the member number, and any other code
                            ' leaves the column blank.
                            If dr("txtErrCode").ToString = "952" Or dr("txtErrCode").ToString = "953" Then
                                dHeaderList.Add(dr("NAD_SupplierNo").ToString)
                            ElseIf dr("txtErrCode").ToString = "951" Or dr("txtErrCode").ToString = "950" Then
                                dHeaderList.Add(dr("NAD_MemberNo").ToString)
                            Else
                                dHeaderList.Add("")
                            End If
                            dHeaderList.Add(dr("txtErrDesc"))
                            ' GetHeaderString takes the list by reference and pads its items in
                            ' place before joining them.
                            strError = strError & vbCrLf & GetHeaderString(dHeaderList, False)
                        Next
                    End If
                    If ds.Tables("DetailErrors").Rows.Count > 0 Then
                        ' If a header section was written, the detail section follows after a
                        ' blank line under a shorter title; otherwise it opens the report and
                        ' names the file itself.
                        If Len(strError) > 0 Then
                            strError = strError & vbCrLf & vbCrLf & "The following claim line/s could not be posted" & vbCrLf
                            strError = strError & "Interchange Number" & vbTab & "Tariff" & vbTab & "Dependant No" & vbTab & "Patient" & vbTab & vbTab & vbTab & "Amount" & vbTab & "Error Code" & vbTab & "  Description"
                        Else
                            strError = "The following claim line/s could not be posted from file " & xFile.ToString & vbCrLf
                            strError = strError & "Interchange Number" & vbTab & "Tariff" & vbTab & "Dependant No" & vbTab & "Patient" & vbTab & vbTab & vbTab & "Amount" & vbTab & "Error Code" & vbTab & "  Description"
                        End If
                        For Each dr As DataRow In ds.Tables("DetailErrors").Rows
                            Dim dDetailList As New ArrayList
                            dDetailList.Add(dr("Interchange_Number"))
                            dDetailList.Add(dr("tTariffCode"))
                            dDetailList.Add(dr("RFF_DependantNo"))
                            dDetailList.Add(dr("RFF_PatName"))
                            dDetailList.Add(dr("dAmtClaimed"))
                            dDetailList.Add(dr("txtErrCode"))
                            dDetailList.Add(dr("txtErrDesc"))
                            strError = strError & vbCrLf & GetDetailString(dDetailList)
                        Next
                    End If
                    Try
                        ' Both branches append, so a report for a file name already present adds
                        ' to the end of the existing file; AppendAllText creates the file when it
                        ' is missing. A write failure is shown, but the path is still returned.
                        If File.Exists(strAttach) Then
                            File.AppendAllText(strAttach, strError & vbCrLf)
                        Else
                            File.AppendAllText(strAttach, strError & vbCrLf)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Case "Word"
                    strAttach = My.Settings.strSwitchAttachements & xFile.Replace(".", "__") & "_FenritroPostingError.docx"
                    Dim arHeaders As New ArrayList
                    Dim arDetails As New ArrayList
                    ' For Word each table is flattened into one list: five items per header error
                    ' and seven per detail error, in the same order as the text columns, so the
                    ' callee must read them in groups of those sizes.
                    For Each dr As DataRow In ds.Tables("HeaderErrors").Rows
                        arHeaders.Add(dr("Msg_BatchNo"))
                        arHeaders.Add(dr("Interchange_Number"))
                        arHeaders.Add(dr("txtErrCode"))
                        If dr("txtErrCode").ToString = "952" Or dr("txtErrCode").ToString = "953" Then
                            arHeaders.Add(dr("NAD_SupplierNo").ToString)
                        ElseIf dr("txtErrCode").ToString = "951" Or dr("txtErrCode").ToString = "950" Then
                            arHeaders.Add(dr("NAD_MemberNo").ToString)
                        Else
                            arHeaders.Add("")
                        End If
                        arHeaders.Add(dr("txtErrDesc"))
                    Next
                    For Each dr As DataRow In ds.Tables("DetailErrors").Rows
                        arDetails.Add(dr("Interchange_Number"))
                        arDetails.Add(dr("tTariffCode"))
                        arDetails.Add(dr("RFF_DependantNo"))
                        arDetails.Add(dr("RFF_PatName"))
                        arDetails.Add(dr("dAmtClaimed"))
                        arDetails.Add(dr("txtErrCode"))
                        arDetails.Add(dr("txtErrDesc"))
                    Next
                    WordDocCreator.CreateSwitchLetter(xSwitchName, arHeaders, arDetails, strAttach, xFile)
            End Select
        Catch ex As Exception
            MsgBox("Could not create the required attachement - See message below " & vbCrLf & ex.Message.ToString, MsgBoxStyle.OkOnly, My.Forms.Form1.Text)
            Return ""
        End Try
        Return strAttach
    End Function
    ''' <summary>
    ''' Formats one header error as a tab-separated line and needs at least five items. The first
    ''' item is padded to 20 characters and each later one to 5, but only while items are non-empty;
    ''' at the first empty item padding stops and the rest are joined unchanged. A 10-character
    ''' batch number becomes 20 characters wide and "952" becomes "952" plus two spaces. Items
    ''' already at or above the width are left at full length.
    ''' </summary>
    Public Shared Function GetHeaderString(ByRef strArray As ArrayList, ByVal bPadLeft As Boolean)
        Dim i As Integer = 0
        Dim nPad As Integer = 20
        Dim strReturn As String = String.Empty
        For i = 0 To strArray.Count - 1
            If String.IsNullOrEmpty(ReadEDIFACT.MNS(strArray(i))) Then
                Exit For
            Else
                If Len(strArray(i)) < nPad Then
                    strArray(i) = strArray(i).PadRight(nPad)
                End If
                ' The width drops to 5 after the first non-empty item, so only the batch number
                ' column gets the wider padding.
                nPad = 5
            End If
        Next
        ' The fixed tab counts between the five items place them under the heading line written in
        ' MakeAttachement.
        strReturn = strArray(0) & Chr(9) & Chr(9) & strArray(1) & Chr(9) & Chr(9) & Chr(9) & strArray(2) & Chr(9) & Chr(9) & strArray(3) & Chr(9) & strArray(4)
        Return strReturn
    End Function

    ''' <summary>
    ''' Formats one detail error as a line and needs at least seven items. Each empty item becomes
    ''' "-"; any item shorter than 12 characters is padded to 12, except the patient name at index
    ''' 3, which is padded to 20. Tariff "8101" becomes "8101" plus eight spaces, and "-" becomes
    ''' "-" plus eleven spaces. Items of 12 or more characters keep their full length.
    ''' </summary>
    Public Shared Function GetDetailString(ByRef strArray As ArrayList)
        Dim i As Integer = 0
        Dim nPad As Integer = 12
        Dim strReturn As String = String.Empty
        For i = 0 To strArray.Count - 1
            If String.IsNullOrEmpty(ReadEDIFACT.MNS(strArray(i))) Then
                strArray(i) = "-"
            End If
            If Len(strArray(i)) < nPad Then
                If i = 3 Then
                    If Len(strArray(i)) > 20 Then
                        strArray(i) = strArray(i).ToString.Substring(0, 20)
                    End If
                    strArray(i) = strArray(i).PadRight(20)
                Else
                    strArray(i) = strArray(i).PadRight(nPad)
                End If

            End If
        Next
        ' Tariff, dependant number and patient are joined without tabs, so their alignment rests
        ' entirely on the padding above.
        strReturn = strArray(0) & Chr(9) & Chr(9) & strArray(1) & strArray(2) & strArray(3) & Chr(9) & strArray(4) & Chr(9) & strArray(5) & Chr(9) & strArray(6)
        Return strReturn
    End Function

    Private Sub ts_ResendConfMails_Click(sender As System.Object, e As System.EventArgs) Handles ts_ResendConfMails.Click
        Dim f As frmResendMails = New frmResendMails()
        f.Show()
    End Sub

    Private Sub GetDailyBHFUpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GetDailyBHFUpdateToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        FTPChecker.FTPCheckerMainClass.ReadFTPDir("BHF")
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub ImportBHFFilesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImportBHFFilesToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        FTPChecker.FTPCheckerMainClass.ImportBHF()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub RemoveTodayEDIImportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemoveTodayEDIImportToolStripMenuItem.Click
        'First do the Batches from the inward file table
        Dim dInput As String = InputBox("Enter Password", "Delete Today's Batches", "***")
        If Len(dInput) = 0 Then
            MsgBox("Cancelled")
            Exit Sub
        ElseIf dInput <> "<delete-password>" Then
            MsgBox("Invalid password entered")
            Exit Sub
        ElseIf dInput = "***" Then
            MsgBox("Invalid password entered")
            Exit Sub
        End If
        ' The date expression truncates the server's current time to midnight, so only claim input
        ' rows updated since the start of today are selected, each batch number once.
        Dim strSQL As String = "Select distinct txtBatchNo from EDIClaimInput Where dteUpdateDate > Dateadd(day,datediff(day,0,getdate()),0) "
        Dim Cn As New SqlConnection(My.Settings.conSTR)
        Dim Da As New SqlDataAdapter(strSQL, Cn)
        Dim ds As New DataSet
        Da.Fill(ds, "DistinctBatches")
        Dim nBatchCount As Integer = ds.Tables("DistinctBatches").Rows.Count
        Dim ans As MsgBoxResult
        If nBatchCount > 0 Then
            ans = MsgBox("You are going to delete " & CStr(nBatchCount) & " batches.  Are you sure?", MsgBoxStyle.OkCancel)
        Else
            MsgBox("There are no batches to delete")
            Exit Sub
        End If
        If ans = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        strSQL = String.Empty
        Dim strBatch As String
        Dim bPosted As String = "tBatchNo = "
        Dim arPosted As New ArrayList
        ' One command and its @BatchNo parameter are reused for every delete on conSTR; the
        ' command text is set before each execution.
        Dim cmd As New SqlCommand(strSQL, Cn)
        cmd.Parameters.AddWithValue("@BatchNo", String.Empty)
        Cn.Open()
        For Each dr As DataRow In ds.Tables("DistinctBatches").Rows
            strBatch = CStr(dr("txtBatchNo"))
            cmd.Parameters("@BatchNo").Value = strBatch
            ' Line items of a batch are deleted before its claim input rows, one batch at a time,
            ' with a message per batch.
            strSQL = "Delete from tblEDILineItems where txtBatchNo = @BatchNo"
            cmd.CommandText = strSQL
            cmd.ExecuteNonQuery()
            strSQL = "Delete from EDIClaimInput where txtBatchNo = @BatchNo"
            cmd.CommandText = strSQL
            cmd.ExecuteNonQuery()
            MsgBox("Batch " & strBatch & " was deleted")
            ' bPosted starts as "tBatchNo = " (11 characters), so the first batch appends only a
            ' parameter name and later ones add an OR clause. With two batches it reads "tBatchNo
            ' = @Batch0 OR tBatchNo = @Batch1", and parameter @BatchN takes arPosted(N).
            If Len(bPosted) = 11 Then
                bPosted = bPosted & "@Batch" & arPosted.Count
            Else
                bPosted = bPosted & " OR tBatchNo = @Batch" & arPosted.Count
            End If
            arPosted.Add(strBatch)
        Next
        Cn.Close()
        ' The EDI rows are already deleted at this point; cancelling the next prompt leaves them
        ' deleted and only skips the claims database.
        strSQL = "Select Distinct tBatchNo from tblClaimHeader where " & bPosted
        Dim cnClaims As New SqlConnection(My.Settings.conClaims)
        Dim daDeleteClaims As New SqlDataAdapter(strSQL, cnClaims)
        For nParam As Integer = 0 To arPosted.Count - 1
            daDeleteClaims.SelectCommand.Parameters.AddWithValue("@Batch" & nParam, arPosted(nParam))
        Next
        ' This finds which of the just-deleted batches had been posted to tblClaimHeader on
        ' conClaims.
        daDeleteClaims.Fill(ds, "ClaimBatches")
        Dim nBatches As Integer = ds.Tables("ClaimBatches").Rows.Count
        If nBatches > 0 Then
            ans = MsgBox("You are going to delete " & CStr(nBatches) & " batches from the iTooth database.  Are you sure?", MsgBoxStyle.OkCancel)
        Else
            MsgBox("No batches were posted to the iTooth database")
            Exit Sub
        End If
        If ans = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        cnClaims.Open()
        ' The command starts with the select text but is given each delete statement before it
        ' runs.
        Dim cmdDeleteSource As SqlCommand = New SqlCommand(strSQL, cnClaims)
        cmdDeleteSource.Parameters.AddWithValue("@BatchNo", String.Empty)
        For Each dr As DataRow In ds.Tables("ClaimBatches").Rows
            Dim sBatchNo As String = CStr(dr("tBatchNo"))
            cmdDeleteSource.Parameters("@BatchNo").Value = sBatchNo
            ' Errors and details are found through subqueries on tblClaimHeader, so they must be
            ' deleted before that batch's header rows.
            strSQL = "Delete from tblClaimErr where FK_ClaimHeaderID In (Select id from tblClaimHeader where tBatchNo = @BatchNo)"
            cmdDeleteSource.CommandText = strSQL
            cmdDeleteSource.ExecuteNonQuery()
            strSQL = "Delete from tblClaimDetail where FK_HeaderID In (Select id from tblClaimHeader where tBatchNo = @BatchNo)"
            cmdDeleteSource.CommandText = strSQL
            cmdDeleteSource.ExecuteNonQuery()
            strSQL = "Delete from tblClaimHeader where tBatchNo = @BatchNo"
            cmdDeleteSource.CommandText = strSQL
            cmdDeleteSource.ExecuteNonQuery()
            MsgBox("Batch " & sBatchNo & " was deleted")
        Next
        cnClaims.Close()
    End Sub

    ''' <summary>
    ''' Recomputes the benefit and member amounts of every claim line in the batch from the tariff,
    ''' then offers to run clinical and scheme rules. Lines flagged as medicine, and lines carrying
    ''' errors other than 526 or 585, keep their stored amounts.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Cursor = Cursors.WaitCursor
        If tb_BatchNo.Text.Contains("20") = False Then
            MsgBox("You must enter a batch Number", MsgBoxStyle.OkOnly, Me.Text)
            tb_BatchNo.BackColor = Color.LightPink
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        Dim sBatchNo As String = tb_BatchNo.Text
        Dim sTariffCode As String = String.Empty
        Dim bMeds As Boolean = False
        Dim cn As New SqlConnection(My.Settings.conClaims)
        Dim ds As New DataSet
        Dim strSQL As String = "SELECT dbo.tblClaimDetail.* FROM dbo.tblClaimDetail INNER JOIN dbo.tblClaimHeader ON dbo.tblClaimDetail.FK_HeaderID = dbo.tblClaimHeader.id " & _
                               "WHERE (dbo.tblClaimHeader.tBatchNo = @BatchNo)"

        Dim da As New SqlDataAdapter(strSQL, cn)
        da.SelectCommand.Parameters.AddWithValue("@BatchNo", sBatchNo)
        ' The adapter and command builder on the join are not used for updates; each line is
        ' written back through its own single-table adapter below.
        Dim cb As New SqlCommandBuilder(da)
        da.Fill(ds, "ClmDetail")
        If ds.Tables("ClmDetail").Rows.Count > 0 Then
            For Each dRow As DataRow In ds.Tables("ClmDetail").Rows
                ' A "Y" in tFlagMed sets bMeds, which sends that line to the Else branch where the
                ' flag is reset for the next line.
                If Not String.IsNullOrEmpty(dRow("tFlagMed").ToString) Then
                    If dRow("tFlagMed").ToString = "Y" Then
                        bMeds = True
                    End If
                End If
                Try
                    If bMeds = False Then
                        strSQL = "Select id, nLineAmt_Benefit, nLineAmt_Member from tblClaimDetail where id = @id"
                        Dim daUpdate As New SqlDataAdapter(strSQL, cn)
                        daUpdate.SelectCommand.Parameters.AddWithValue("@id", dRow("id"))
                        Dim cbUpdate As New SqlCommandBuilder(daUpdate)
                        daUpdate.Fill(ds, "ClmUpdate")
                        ' Errors 526 and 585 are ignored, so a line that has only those codes is
                        ' still recalculated.
                        strSQL = "select id from tblClaimErr where FK_ClaimDetailID = @id and (tErrCode <> '526' and tErrCode <> '585')"
                        Dim daErr As New SqlDataAdapter(strSQL, cn)
                        daErr.SelectCommand.Parameters.AddWithValue("@id", dRow("id"))
                        daErr.Fill(ds, "ClmErr")
                        ' The service date is formatted to text, parsed back with CDate for the
                        ' network check and passed as text to the tariff calculation.
                        Dim strServeDate As String = Format(dRow("dServIn"), "yyyy-MMM-dd")
                        ' First get the Network status
                        Dim strRefNumber As String = EDIFunctions.bdQuickFind(My.Settings.conClaims, "id", CStr(dRow("FK_HeaderID")), "tblClaimHeader", "", "", "tTreatingPracNo", "FK_SchemeID")
                        Dim arPracVal = strRefNumber.Split("|")
                        strRefNumber = EDIFunctions.bdQuickFind(My.Settings.conClaims, "nPracNo", CStr(arPracVal(1)), "tblMHCP", "", "", "FK_Values_Dicipline", Nothing)
                        Dim arPracInfo = strRefNumber.Split("|")
                        ' Of the tblMHCP result, index 0 goes to the network check and index 1,
                        ' converted to Integer, to the tariff calculation.
                        Dim strPracCode As String = arPracInfo(1)
                        Dim strPracDiciCode As String = EDIFunctions.bdQuickFind(My.Settings.conClaims, "id", arPracVal(2), "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                        Dim arPracDici = strPracDiciCode.Split("|")
                        Dim sSchemeCode As String = arPracDici(1)
                        sTariffCode = dRow("tTariffCode")
                        If ds.Tables("ClmErr").Rows.Count = 0 Then
                            Dim sNetworkStatus As String = iToothSharedCode.TariffCalcs.CheckNetworkPractice(My.Settings.conClaims, arPracInfo(0), CDate(strServeDate), sSchemeCode)
                            Dim dTariffAmount As Double = iToothSharedCode.TariffCalcs.CalcTariffAmt(My.Settings.conClaims, dRow("tTariffCode"), strServeDate, CInt(strPracCode), CDec(dRow("tLineAmt")), CDec(dRow("nUnits")), sNetworkStatus, True)
                            ' Benefit is the calculated tariff amount and the member pays the rest
                            ' of the claimed amount: tLineAmt 500 with a tariff of 420 gives
                            ' benefit 420 and member 80. A tariff above the claimed amount makes
                            ' the member share negative.
                            ds.Tables("ClmUpdate").Rows(0).Item("nLineAmt_Benefit") = dTariffAmount
                            ds.Tables("ClmUpdate").Rows(0).Item("nLineAmt_Member") = CDbl(Decimal.Parse(dRow("tLineAmt"))) - dTariffAmount
                            daUpdate.Update(ds, "ClmUpdate")
                        End If
                        ' Both scratch tables are cleared per line, here and after a failed line,
                        ' so that Rows(0) above always refers to the current detail line.
                        ds.Tables("ClmUpdate").Clear()
                        ds.Tables("ClmErr").Clear()
                    Else
                        bMeds = False
                    End If
                Catch ex As Exception
                    MsgBox("Tariff Calculation Problem ----" & sTariffCode & ex.Message)
                    ' Both scratch tables are cleared only if they exist, since an exception can
                    ' occur before the first Fill creates them.
                    If ds.Tables.Contains("ClmUpdate") Then ds.Tables("ClmUpdate").Clear()
                    If ds.Tables.Contains("ClmErr") Then ds.Tables("ClmErr").Clear()
                End Try
            Next
            Dim dres As DialogResult
            ' The rule runs are offered only when the batch has detail lines; the scheme call gets
            ' the quoted batch, as in Button11_Click.
            dres = MsgBox("Do you want to do clinical rules Yes/No", MsgBoxStyle.YesNo)
            If dres = Windows.Forms.DialogResult.Yes Then
                RunClinicalRuleValidation.ClinValidation.RunClinValidation(My.Settings.conClaims, sBatchNo, 0, True, 0, Nothing, Nothing, Nothing)
            End If
            dres = MsgBox("Do you want to do scheme rules Yes/No", MsgBoxStyle.YesNo)
            If dres = Windows.Forms.DialogResult.Yes Then
                RunClinicalRuleValidation.SchemeLimitations.RunSchemeLimitiations(My.Settings.conClaims, "'" & sBatchNo & "'", 0)
            End If
        Else
            MsgBox("No records found for batch " & sBatchNo)
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Applies role-based limits each time the menu strip lays out, so they are reapplied on every
    ''' layout pass. Lower role numbers get less access, and the ranges overlap so that each lower
    ''' band adds to the limits above it.
    ''' </summary>
    Private Sub MenuStrip2_Layout(sender As Object, e As LayoutEventArgs) Handles MenuStrip2.Layout
        Dim nRole As Integer

        Try
            Dim p = My.User
            Dim ident = My.User.CurrentPrincipal.Identity
            ' The role is read late-bound from the identity; if it is missing or not a number the
            ' exception is swallowed and nRole stays 0, the most restricted level.
            Dim rolename As String = ident.role
            ' A value that parses as Long but exceeds Integer range makes CInt throw, which also
            ' leaves nRole at 0.
            nRole = CInt(Long.Parse(rolename))
            ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text & " (" & nRole.ToString & ")"
        Catch ex As Exception

        End Try
        If My.User.IsAuthenticated Then
            ' Roles 1 to 98 lose settings and 1 to 49 also lose ad hoc functions; role 99 and
            ' above keeps both. Role 30, for example, hides both menus but leaves the buttons
            ' enabled.
            If nRole < 99 And nRole > 0 Then ManageSettingsToolStripMenuItem2.Visible = False
            If nRole < 50 And nRole > 0 Then AdHocFunctionsToolStripMenuItem.Visible = False
            ' Roles 1 to 19 get every top-level control disabled except the menu strip, with
            ' settings, error log, errors and ad hoc items disabled inside it.
            If nRole < 20 And nRole > 0 Then
                Dim ctl As Control
                For Each ctl In Me.Controls
                    Dim s As String = ctl.GetType.ToString
                    ctl.Enabled = False
                Next
                Me.MenuStrip2.Enabled = True
                Me.ManageSettingsToolStripMenuItem2.Enabled = False
                Me.ErrorLogToolStripMenuItem.Enabled = False
                Me.AboutToolStripMenuItem.Enabled = True
                Me.ManageErrorsToolStripMenuItem1.Enabled = False
                Me.AdHocFunctionsToolStripMenuItem.Enabled = False
            End If
            ' Role 0 gets the same lockdown plus disabled reporting. Unauthenticated users skip
            ' all of this and keep the guest limits set in Form1_Load.
            If nRole = 0 Then
                Dim ctl As Control
                For Each ctl In Me.Controls
                    Dim s As String = ctl.GetType.ToString
                    ctl.Enabled = False
                Next
                Me.MenuStrip2.Enabled = True
                Me.ManageSettingsToolStripMenuItem2.Enabled = False
                Me.ErrorLogToolStripMenuItem.Enabled = False
                Me.AboutToolStripMenuItem.Enabled = True
                Me.ManageErrorsToolStripMenuItem1.Enabled = False
                Me.AdHocFunctionsToolStripMenuItem.Enabled = False
                Me.ReportingToolStripMenuItem2.Enabled = False
            End If
        End If

    End Sub

End Class
