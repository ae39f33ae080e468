Imports System.Reflection
Imports System.Security.Principal

''' <summary>
''' Login and the EDIFACT intake jobs, through the program's own forms and handlers.
''' </summary>
Public Class IntakeTests
    ''' <summary>
    ''' Folder whose files MailsTo reads as sent mails, searched with subfolders; when it doesn't
    ''' exist, no mail is found.
    ''' </summary>
    Private Const MailDir As String = "/tmp/renlefen/mail"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test, and Init returns
    ''' at once after the first call.
    ''' </summary>
    Public Sub New()
        TestSetup.Init()
    End Sub

    ''' <summary>
    ''' The "N" format gives 32 hex digits without hyphens, and the first 10 are kept, so
    ''' Unique("u") returns 11 characters. Rows and files from earlier runs or other tests then
    ''' never share a name with this one.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid.ToString("N").Substring(0, 10)
    End Function

    ''' <summary>
    ''' Calls an event handler by name through reflection, with sender Nothing and e defaulting to
    ''' EventArgs.Empty. This skips the control entirely, so an Enabled or Visible state doesn't
    ''' stop the call. A misspelled name makes GetMethod return Nothing and Invoke throw, and an
    ''' overloaded name makes GetMethod throw.
    ''' </summary>
    Private Shared Sub Click(target As Object, handler As String, Optional e As Object = Nothing)
        target.GetType.GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, {Nothing, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Stores the HashSHA1 form of the password, which is the form the password-change test later
    ''' reads back from Pwd. newPwd True makes the login demand a new password before it signs the
    ''' user in.
    ''' </summary>
    Private Shared Function AddUser(role As String, pwd As String, newPwd As Boolean) As String
        Dim name = Unique("u")
        Sql(ConSTR, "Insert into Users (name, Pwd, Role, NewPwd) Values (@p0, @p1, @p2, @p3)", name, iToothSharedCode.HashSHA1(pwd), role, newPwd)
        Return name
    End Function

    ''' <summary>
    ''' User names come from Unique, so the count covers only this test's log rows, whatever earlier
    ''' runs left in tblUserLog.
    ''' </summary>
    Private Shared Function LogCount(user As String, action As String) As Integer
        Return CInt(Scalar(ConSTR, "Select Count(*) from tblUserLog where tUserName = @p0 and tAction = @p1", user, action))
    End Function

    ''' <summary>A registered switch for sender with the given attachment format; returns its mail address.</summary>
    Private Shared Function AddSwitch(sender As String, format As String) As String
        Dim mail = sender.ToLower & "@switch.example"
        Sql(ConSTR, "Insert into tblSwitchInfo (tSwitchID, tSwitchName, blnMail, tMailTo, tMailCC, fMailFormat, txtAttachmentFormat) Values (@p0, @p1, 1, @p2, '', 'Norm', @p3)",
            sender, "Switch " & sender, mail, format)
        Return mail
    End Function

    ''' <summary>
    ''' Returns the whole text of every file in which the address appears anywhere. Mails from other
    ''' tests stay in the folder, but each switch address is unique, so only this test's mails
    ''' match.
    ''' </summary>
    Private Shared Function MailsTo(address As String) As List(Of String)
        Dim found As New List(Of String)
        If Directory.Exists(MailDir) Then
            For Each f In Directory.GetFiles(MailDir, "*", SearchOption.AllDirectories)
                Dim text = File.ReadAllText(f)
                If text.Contains(address) Then found.Add(text)
            Next
        End If
        Return found
    End Function

    Private Shared Function Confirmations() As DataTable
        ' The table only shapes the row: LoadSample hands ReadIntoMain a new row of it and never
        ' adds that row to the table.
        Dim t As New DataTable("Confirmations")
        For Each c In {"txtFileName", "txtSwitchID", "txtEDIMessage", "numClaimCount", "txtClaimTotal"}
            t.Columns.Add(c)
        Next
        Return t
    End Function

    ''' <summary>Seeds and loads a sample file through ReadIntoMain as the intake does; returns the file name.</summary>
    Private Shared Function LoadSample(batch As String, sender As String) As String
        EdiSample.Seed(batch)
        ' The returned name has no folder, as the Delete below shows, and strFileDir must end with
        ' a separator for the joined paths to work.
        Dim fileName = EdiSample.Write(RenleFen.My.MySettings.Default.strFileDir, sender, batch)
        Dim t = Confirmations()
        ' Loads the file the way the intake does for one file, but without moving it or sending a
        ' mail.
        RenleFen.ReadEDIFACT.ReadIntoMain(fileName, t.NewRow)
        ' Removing the input file keeps only its database rows, so a later intake run in another
        ' test doesn't load it a second time.
        File.Delete(RenleFen.My.MySettings.Default.strFileDir & fileName)
        Return fileName
    End Function

    Private Shared Function Claims(fileName As String) As DataTable
        ' Ordering by id keeps the claims in insertion order, so Rows(2) is the file's third
        ' claim, the one expected to carry 952.
        Return Table(ConSTR, "Select * from EDIClaimInput where txtFileName = @p0 order by id", fileName)
    End Function

    Private Shared Function FileBatch(fileName As String) As String
        ' All claims of one file are expected to share a batch; Max just reduces them to one value
        ' of the form "1234/7-C".
        Return CStr(Scalar(ConSTR, "Select Max(txtBatchNo) from EDIClaimInput where txtFileName = @p0", fileName))
    End Function

    <Fact>
    Public Sub Login_FromStart_LogsLogin_RoleMenus_AndLogOff()
        Dim user = AddUser("10", "pw1", False)
        Dim done = False
        Dialogs.Reset()
        ' Showing Form1 opens LoginForm1 modally. The hook fills in and submits the first one, and
        ' the done flag leaves any later login dialog unanswered.
        Dialogs.OnModal = Sub(f)
                              Dim login = TryCast(f, RenleFen.LoginForm1)
                              If login Is Nothing OrElse done Then Return
                              done = True
                              login.UsernameTextBox.Text = user
                              login.PasswordTextBox.Text = "pw1"
                              Click(login, "OK_Click")
                          End Sub
        Dim main As New RenleFen.Form1
        main.Show()
        ' Lets the queued window messages of Show and the modal login run before the checks.
        Application.DoEvents()
        Assert.Empty(Dialogs.Messages)
        Assert.Equal(1, LogCount(user, "Login"))
        Assert.StartsWith(user, main.ToolStripStatusLabel1.Text)
        ' Role "10" hides the settings and ad hoc menus and disables Button1, while About stays
        ' enabled.
        Assert.False(main.ManageSettingsToolStripMenuItem2.Visible)
        Assert.False(main.AdHocFunctionsToolStripMenuItem.Visible)
        Assert.False(main.Button1.Enabled)
        Assert.True(main.AboutToolStripMenuItem2.Enabled)
        main.Close()
        ' Closing the main form writes exactly one LogOff row for the signed-in user.
        Assert.Equal(1, LogCount(user, "LogOff"))
    End Sub

    <Fact>
    Public Sub Login_RefusesWrongPassword_NewUserChangesPassword_AndGuestHasMenusDisabled()
        Dim user = AddUser("99", "first", True)
        Dim login As New RenleFen.LoginForm1
        Dialogs.Reset()
        login.Show()
        login.UsernameTextBox.Text = user
        login.PasswordTextBox.Text = "wrong"
        ' A wrong password shows one message and writes one LogAbort row.
        Click(login, "OK_Click")
        Assert.Equal({"The username and password combination is incorrect"}, Dialogs.Messages)
        Assert.Equal(1, LogCount(user, "LogAbort"))
        login.PasswordTextBox.Text = "first"
        ' The right password with NewPwd set opens the change group, and no Login row is written
        ' yet.
        Click(login, "OK_Click")
        Assert.True(login.GroupBox1.Visible)
        Assert.Equal(0, LogCount(user, "Login"))
        login.TextBox1.Text = "second"
        ' The retype box never had the focus, so the change button itself checks it.
        Dialogs.Reset()
        Click(login, "Button2_Click")
        Assert.Equal({"The retyped password does not match the new password"}, Dialogs.Messages)
        ' After the mismatch, the flag is still set and the stored hash is unchanged.
        Assert.True(CBool(Scalar(ConSTR, "Select NewPwd from Users where name = @p0", user)))
        login.TextBox2.Text = "second"
        Click(login, "Button2_Click")
        Assert.Equal(iToothSharedCode.HashSHA1("second"), CStr(Scalar(ConSTR, "Select Pwd from Users where name = @p0", user)))
        Assert.False(CBool(Scalar(ConSTR, "Select NewPwd from Users where name = @p0", user)))

        ' An identity with an empty name stands for nobody signed in, and the hook below cancels
        ' the login that Form1 then opens, so the form falls back to Guest.
        Threading.Thread.CurrentPrincipal = New GenericPrincipal(New GenericIdentity(""), Nothing)
        Dialogs.Reset()
        Dim closed = False
        Dialogs.OnModal = Sub(f)
                              If closed OrElse Not TypeOf f Is RenleFen.LoginForm1 Then Return
                              closed = True
                              ' Setting DialogResult on a modal form closes it and returns that
                              ' result to ShowDialog.
                              f.DialogResult = DialogResult.Cancel
                          End Sub
        Dim main As New RenleFen.Form1
        main.Show()
        Application.DoEvents()
        Assert.Equal("Guest", main.ToolStripStatusLabel1.Text)
        Assert.False(main.ManageSettingsToolStripMenuItem2.Enabled)
        Assert.False(main.ManageErrorsToolStripMenuItem1.Enabled)
        Assert.False(main.ReportingToolStripMenuItem2.Enabled)
        Assert.True(main.AboutToolStripMenuItem2.Enabled)
        Assert.False(main.Button1.Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub Login_ChangeDB_ShowsConnectionAndChangeDBForm_CancelClosesWithoutAMessage()
        Dim login As New RenleFen.LoginForm1
        Dialogs.Reset()
        login.Show()
        ' The change-database button fills the About form's description with the current
        ' connection and leaves frmChangeDB open.
        login.Button1.PerformClick()
        Assert.Contains("Current database connection", RenleFen.My.MyProject.Forms.MyAbout.TextBoxDescription.Text)
        Assert.True(RenleFen.My.MyProject.Forms.frmChangeDB.Visible)
        RenleFen.My.MyProject.Forms.frmChangeDB.Close()
        ' At the forced password change, from an empty retype box back to the new-password box, then Cancel from the retype box.
        login.UsernameTextBox.Text = AddUser("99", "first", True)
        login.PasswordTextBox.Text = "first"
        ' NewPwd is set for this user, so OK opens the password-change boxes.
        login.OK.PerformClick()
        login.TextBox2.Focus()
        login.TextBox1.Focus()
        ' Leaving the empty retype box must not pull focus back or raise a message.
        Assert.True(login.TextBox1.Focused)
        login.TextBox1.Text = "new"
        login.TextBox2.Focus()
        login.Cancel.Focus()
        login.Cancel.PerformClick()
        Application.DoEvents()
        Assert.Empty(Dialogs.Messages)
        ' A form opened with Show is disposed when Cancel closes it.
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Public Sub GetFilesIntoErrorLog_LoadsChecksBatchesAttachesMovesAndMails()
        SignIn("admin", "renlefen")
        Dim dirIn = RenleFen.My.MySettings.Default.strFileDir
        Dim dirBackup = RenleFen.My.MySettings.Default.strBackupDir
        ' Each format covers one path: "Text" writes a .txt attachment, "Word" writes a .docx, and
        ' "None" writes no attachment at all.
        Dim formats = {"Text", "Word", "None"}
        Dim batches = formats.Select(Function(x) Unique("B")).ToArray
        Dim senders = formats.Select(Function(x) Unique("SW")).ToArray
        Dim mails As New List(Of String)
        For i = 0 To 2
            mails.Add(AddSwitch(senders(i), formats(i)))
            EdiSample.Seed(batches(i))
            EdiSample.Write(dirIn, senders(i), batches(i))
        Next
        Dialogs.Reset()
        ' Runs the whole intake on the default Form1 instance: load, check, batch, move to backup
        ' and mail for every file in the input folder.
        Click(RenleFen.My.MyProject.Forms.Form1, "Button1_Click")
        Assert.Empty(Dialogs.Messages)

        ' Builds the log name from today's short date with slashes removed, so the name holds no
        ' path separators.
        Dim log = File.ReadAllText(RenleFen.My.MySettings.Default.strLogFileFolder & ("RenleFenLog" & Date.Today.ToShortDateString & ".txt").Replace("/", ""))
        For i = 0 To 2
            Dim fileName = EdiSample.FileName(batches(i))
            Dim c = Claims(fileName)
            Assert.Equal(3, c.Rows.Count)
            Dim batch = FileBatch(fileName)
            Assert.Matches("^\d{4}/\d+-C$", batch)
            ' Every sample file has three claims, and only the third is expected to carry a
            ' claim-level error, 952.
            Assert.Equal({"1", "2", "3"}, c.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("txtClaimNo"))).ToArray)
            Assert.Equal({"", "", "952"}, c.Rows.Cast(Of DataRow).Select(Function(r) RenleFen.ReadEDIFACT.MNS(r("txtErrCode"))).ToArray)
            Dim lines = Table(ConSTR, "Select l.* from tblEDILineItems l inner join EDIClaimInput e on e.id = l.FK_EDIClaimInputID where e.txtFileName = @p0 order by l.id", fileName)
            ' Uses DataTable.Select on the foreign key to count lines per claim, giving 2, 3 and
            ' 2, with 906 only on the last line.
            Assert.Equal({2, 3, 2}, c.Rows.Cast(Of DataRow).Select(Function(r) lines.Select("FK_EDIClaimInputID = " & r("id")).Length).ToArray)
            Assert.Equal({"11", "12", "11", "12", "13", "11", "12"}, lines.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("RFF_ToothNo"))).ToArray)
            Assert.Equal({"", "", "", "", "", "", "906"}, lines.Rows.Cast(Of DataRow).Select(Function(r) RenleFen.ReadEDIFACT.MNS(r("txtErrCode"))).ToArray)
            ' The claims database gets one batch-detail row per claim and a summary row naming the
            ' file.
            Assert.Equal(3, CInt(Scalar(ConClaims, "Select Count(*) from tblBatchDetails where tBatchNo = @p0", batch)))
            Assert.Equal(fileName, CStr(Scalar(ConClaims, "Select tFileName from tblBatchSummary where tBatchNo = @p0", batch)))
            Assert.True(File.Exists(dirBackup & fileName))
            Assert.False(File.Exists(dirIn & fileName))
            Assert.DoesNotContain(fileName & " - One or more claims does not balance", log)
            ' The switch address is unique, so exactly one mail is expected for each file. Its
            ' total covers all three claims.
            Dim mail = Assert.Single(MailsTo(mails(i)))
            Assert.Contains(fileName & " - No of Claims 3 - Total Gross Amount - R1220", mail)
            ' The attachment name swaps each "." in the file name for "__", so "A.B" gives
            ' "A__B_FenritroPostingError.txt" for the Text switch and ".docx" for the Word switch.
            Dim attachment = RenleFen.My.MySettings.Default.strSwitchAttachements & fileName.Replace(".", "__") & "_FenritroPostingError." & If(i = 0, "txt", "docx")
            ' The "None" switch gets neither an attachment nor the error wording, even though its
            ' file holds a 952 claim.
            Assert.Equal(i < 2, File.Exists(attachment))
            Assert.Equal(i < 2, mail.Contains("but with errors - See attachment"))
            ' Removes the backup copy and the attachment, so later runs find neither.
            File.Delete(dirBackup & fileName)
            File.Delete(attachment)
        Next
    End Sub

    <Fact>
    Public Sub CheckErrorRoutine_RefusesNonBatch_AndRechecksBatch()
        SignIn("admin", "renlefen")
        Dim batch = Unique("B")
        Dim fileName = LoadSample(batch, Unique("SW"))
        Dim testBatch = FileBatch(fileName)
        ' Clears the claim codes and marks every line "XXX", so only a real recheck can produce
        ' the expected codes.
        Sql(ConSTR, "Update EDIClaimInput set txtErrCode = Null where txtFileName = @p0", fileName)
        Sql(ConSTR, "Update tblEDILineItems set txtErrCode = 'XXX' where FK_EDIClaimInputID in (Select id from EDIClaimInput where txtFileName = @p0)", fileName)
        Dim main = RenleFen.My.MyProject.Forms.Form1

        Dialogs.Reset()
        ' The prompt text counts as no batch: the check refuses it, colours the box pink and sets
        ' no claim code.
        main.tb_BatchNo.Text = "Enter Batch No to Print"
        Click(main, "Button4_Click")
        Assert.Equal({"You must enter a batch Number"}, Dialogs.Messages)
        Assert.Equal(System.Drawing.Color.LightPink, main.tb_BatchNo.BackColor)
        Assert.Equal(0, CInt(Scalar(ConSTR, "Select Count(*) from EDIClaimInput where txtBatchNo = @p0 and txtErrCode is not null", testBatch)))

        ' A recheck replaces the codes an earlier check left.
        Sql(ConSTR, "Update EDIClaimInput set txtErrCode = '900' where txtBatchNo = @p0", testBatch)
        Dialogs.Reset()
        main.tb_BatchNo.Text = testBatch
        Click(main, "Button4_Click")
        Assert.Empty(Dialogs.Messages)
        ' The recheck restores 952 on the third claim and leaves 906 as the only line code,
        ' replacing every "XXX".
        Assert.Equal({"", "", "952"}, Claims(fileName).Rows.Cast(Of DataRow).Select(Function(r) RenleFen.ReadEDIFACT.MNS(r("txtErrCode"))).ToArray)
        Assert.Equal({"906"}, Table(ConSTR, "Select txtErrCode from tblEDILineItems where txtBatchNo = @p0 and txtErrCode is not null", testBatch).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
    End Sub

    <Fact>
    Public Sub ViewErrors_ErrorViewsFillThroughDsErrors_FilterAndRevalidate()
        SignIn("admin", "renlefen")
        Dim batchText = Unique("B")
        Dim fileName = LoadSample(batchText, Unique("SW"))
        Dim batch = FileBatch(fileName)
        Dim f As New RenleFen.frmEDIErrors
        Dialogs.Reset()
        f.Show()
        ' Opening the form fills DsErrors, and the new batch appears once in the header list, once
        ' in the detail list and twice in the union, sorted by txtType.
        Assert.Equal(1, f.DsErrors.Tables("lstErrorsHeader").Select("txtBatchNo = '" & batch & "'").Length)
        Assert.Equal(1, f.DsErrors.Tables("lstErrorDetails").Select("txtBatchNo = '" & batch & "'").Length)
        Assert.Equal({"Detail", "Header"}, f.DsErrors.Tables("lstUnionClaimErrors").Select("txtBatchNo = '" & batch & "'", "txtType").Select(Function(r) CStr(r("txtType"))).ToArray)

        ' Moving the union's binding position filters the detail binding to that batch.
        f.LstUnionClaimErrorsBindingSource.Position = f.LstUnionClaimErrorsBindingSource.Find("txtBatchNo", batch)
        Assert.Equal("txtBatchNo = '" & batch & "'", f.LstErrorDetailsBindingSource.Filter)
        Assert.All(f.LstErrorDetailsBindingSource.Cast(Of DataRowView), Sub(r) Assert.Equal(batch, r("txtBatchNo")))

        ' Changes the error practice's group number in the claims database before revalidating;
        ' the third claim still ends with 952.
        Sql(ConClaims, "Update tblMHCP set nGrpPracNo = nPracNo where nPracNo = @p0", EdiSample.ErrPractice(batchText))
        ' Makes the grid's current row the batch's union row before the context-menu handler runs.
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(f.LstUnionClaimErrorsBindingSource.Position).Cells(0)
        Click(f, "ctmTS_RevalidateBatch_Click")
        Assert.Empty(Dialogs.Messages)
        Assert.Equal("952", Claims(fileName).Rows(2)("txtErrCode"))
        ' Revalidating the batch still leaves exactly one header row for it.
        Assert.Equal(1, f.DsErrors.Tables("lstErrorsHeader").Select("txtBatchNo = '" & batch & "'").Length)
        f.Close()
    End Sub

    <Fact>
    Public Sub ResubmitErrors_CopiesTickedClaimsToNewBatch_AndMarksOldRD()
        SignIn("admin", "renlefen")
        Dim batchText = Unique("B")
        Dim fileName = LoadSample(batchText, Unique("SW"))
        Dim oldBatch = FileBatch(fileName)
        Dim errClaim = Claims(fileName).Rows(2)
        ' The same group-number change as in the error-view test, made before the practice is
        ' looked up.
        Sql(ConClaims, "Update tblMHCP set nGrpPracNo = nPracNo where nPracNo = @p0", EdiSample.ErrPractice(batchText))
        ' A second claim of the practice, which the user unticks.
        Dim other = Claims(LoadSample(Unique("B"), Unique("SW"))).Rows(2)
        ' The second file's third claim is moved to the same practice, so the practice lists two
        ' claims.
        Sql(ConSTR, "Update EDIClaimInput set NAD_SupplierNo = @p0 where id = @p1", EdiSample.ErrPractice(batchText), other("id"))

        Dim f As New RenleFen.frmResubmit
        Dialogs.Reset()
        f.Show()
        Application.DoEvents()
        ' The practice typed and left with Tab, the listed rows shown ticked, one unticked and "Validate and Re-post" clicked, as the user does.
        f.TextBox1.Text = EdiSample.ErrPractice(batchText)
        ' Moves focus on from TextBox1 as Tab does, which raises its leave and validation events.
        f.SelectNextControl(f.TextBox1, True, True, True, True)
        Application.DoEvents()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        ' Mono's tick box shows a tick for the Boolean True only.
        Assert.True(f.DataGridView1.Rows.Cast(Of DataGridViewRow).All(Function(r) True.Equals(r.Cells("colSelect").Value)))
        f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) other("id").Equals(r.Cells("colID").Value)).Cells("colSelect").Value = False
        ' Focus leaves the grid before the click, as it does when a user clicks the button.
        f.Button1.Focus()
        f.Button1.PerformClick()
        Assert.Contains(errClaim("id"), f.DsEDI1.Tables("EDIClaimInput").Rows.Cast(Of DataRow).Select(Function(r) r("id")))
        Assert.StartsWith("New batch/s has been created", Dialogs.Messages.Last)

        ' The ticked claim is marked "RD" in its old batch, while the unticked one keeps 952.
        Assert.Equal("RD", Scalar(ConSTR, "Select txtErrCode from EDIClaimInput where id = @p0", errClaim("id")))
        Assert.Equal("952", Scalar(ConSTR, "Select txtErrCode from EDIClaimInput where id = @p0", other("id")))
        ' The copy keeps the file name and interchange number and records the old batch in
        ' txtPrevBatchNo; Single makes sure only the ticked claim was copied.
        Dim copy = Assert.Single(Table(ConSTR, "Select * from EDIClaimInput where txtPrevBatchNo = @p0 and Interchange_Number = '3' and txtFileName = @p1", oldBatch, fileName).Rows.Cast(Of DataRow))
        Assert.Matches("^\d{4}/\d+-C$", CStr(copy("txtBatchNo")))
        ' The copy starts with no error code in a new batch of the usual form.
        Assert.True(IsDBNull(copy("txtErrCode")))
        Dim lines = Table(ConSTR, "Select * from tblEDILineItems where FK_EDIClaimInputID = @p0 order by id", copy("id"))
        Assert.Equal({"8101", "9999"}, lines.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("tTariffCode"))).ToArray)
        ' Its lines are copied too, each with the new batch and the old one as the previous batch.
        Assert.True(lines.Rows.Cast(Of DataRow).All(Function(r) CStr(r("txtBatchNo")) = CStr(copy("txtBatchNo")) AndAlso CStr(r("txtPrevBatchNo")) = oldBatch))
        Assert.Equal(1, CInt(Scalar(ConClaims, "Select Count(*) from tblBatchDetails where tBatchNo = @p0", copy("txtBatchNo"))))
        f.Close()
    End Sub

    <Fact>
    Public Sub ResendConfirmationMails_SendsAgainForDateAndSender()
        SignIn("admin", "renlefen")
        Dim sender = Unique("SW")
        Dim mail = AddSwitch(sender, "Text")
        Dim fileName = LoadSample(Unique("B"), sender)
        Dim f As New RenleFen.frmResendMails
        Dialogs.Reset()
        f.Show()
        f.DateTimePicker1.Value = Date.Today
        ' A CancelEventArgs is passed because Click's default EventArgs.Empty can't be passed to a
        ' handler that takes a CancelEventArgs.
        Click(f, "DateTimePicker1_Validating", New ComponentModel.CancelEventArgs)
        ' The combo items are text starting with the sender and "|"; Single fails when the sender
        ' appears more or less than once.
        Dim item = f.ComboBox1.Items.Cast(Of Object).Select(Function(x) CStr(x)).Single(Function(x) x.StartsWith(sender & "|"))
        f.ComboBox1.Text = item
        Click(f, "Button1_Click")
        Assert.Equal({"Confirmation mails send"}, Dialogs.Messages)
        ' Exactly one mail is expected, so loading through ReadIntoMain must not already have
        ' mailed this switch.
        Dim sent = Assert.Single(MailsTo(mail))
        Assert.Contains(fileName & " - No of Claims 3", sent)
        Assert.Contains("but with errors - See attachment", sent)
        File.Delete(RenleFen.My.MySettings.Default.strSwitchAttachements & fileName.Replace(".", "__") & "_FenritroPostingError.txt")
    End Sub

    <Fact>
    Public Sub RemoveTodayImport_RefusesWrongPassword_AndRemovesTodaysBatchesFromBothDatabases()
        SignIn("admin", "renlefen")
        Dim fileName = LoadSample(Unique("B"), Unique("SW"))
        Dim batch = FileBatch(fileName)
        ' Header, detail and error rows are added in the claims database so the removal has rows
        ' there to delete.
        Sql(ConClaims, "Insert into tblClaimHeader (tBatchNo, tClaimNo) Values (@p0, '1')", batch)
        Dim headerId = Scalar(ConClaims, "Select Max(id) from tblClaimHeader where tBatchNo = @p0", batch)
        Sql(ConClaims, "Insert into tblClaimDetail (FK_HeaderID, nLineNo) Values (@p0, 1)", headerId)
        Sql(ConClaims, "Insert into tblClaimErr (FK_ClaimHeaderID, tErrCode) Values (@p0, '526')", headerId)
        Dim main = RenleFen.My.MyProject.Forms.Form1

        For Each answer In {"", "wrong"}
            ' The answer given to the password prompt is "" for one pass and "wrong" for the
            ' other; each must leave every row in place.
            Dialogs.Reset(answer)
            Click(main, "RemoveTodayEDIImportToolStripMenuItem_Click")
            Assert.Equal({If(answer = "", "Cancelled", "Invalid password entered")}, Dialogs.Messages)
        Next
        Assert.Equal(3, Claims(fileName).Rows.Count)

        ' With the expected password, today's batches are deleted.
        Dialogs.Reset("<delete-password>")
        Click(main, "RemoveTodayEDIImportToolStripMenuItem_Click")
        Assert.Contains("Batch " & batch & " was deleted", Dialogs.Messages)
        ' The message for this batch must appear exactly twice.
        Assert.Equal(2, Dialogs.Messages.Where(Function(m) m = "Batch " & batch & " was deleted").Count)
        Assert.Equal(0, Claims(fileName).Rows.Count)
        Assert.Equal(0, CInt(Scalar(ConSTR, "Select Count(*) from tblEDILineItems where txtBatchNo = @p0", batch)))
        Assert.Equal(0, CInt(Scalar(ConClaims, "Select Count(*) from tblClaimHeader where tBatchNo = @p0", batch)))
        Assert.Equal(0, CInt(Scalar(ConClaims, "Select Count(*) from tblClaimDetail where FK_HeaderID = @p0", headerId)))
        Assert.Equal(0, CInt(Scalar(ConClaims, "Select Count(*) from tblClaimErr where FK_ClaimHeaderID = @p0", headerId)))
    End Sub

    <Fact>
    Public Sub StartEDILoad_LoadsEveryFileAndMovesItToBackup()
        SignIn("admin", "renlefen")
        Dim batch = Unique("B")
        EdiSample.Seed(batch)
        Dim fileName = EdiSample.Write(RenleFen.My.MySettings.Default.strFileDir, Unique("SW"), batch)
        Dialogs.Reset()
        ' Start loads every file in the input folder, not only this one, and moves each to the
        ' backup folder.
        RenleFen.StartEDILoad.Start()
        Assert.Empty(Dialogs.Messages)
        Dim c = Claims(fileName)
        Assert.Equal(3, c.Rows.Count)
        Assert.Matches("^\d{4}/\d+-C$", FileBatch(fileName))
        Assert.Equal("952", c.Rows(2)("txtErrCode"))
        Assert.False(File.Exists(RenleFen.My.MySettings.Default.strFileDir & fileName))
        Assert.True(File.Exists(RenleFen.My.MySettings.Default.strBackupDir & fileName))
        File.Delete(RenleFen.My.MySettings.Default.strBackupDir & fileName)
    End Sub

    <Fact>
    Public Sub BadStatement_SqlExceptionShownThroughQuickFind()
        Dialogs.Reset()
        ' An unknown column makes the statement fail; the error comes back as a message and the
        ' result is Nothing, not as a thrown exception.
        Dim result = RenleFen.EDIFunctions.bdQuickFind(ConSTR, "txtNoSuchColumn", "1", "EDIClaimInput", "", "")
        Assert.Null(result)
        Dim message = Assert.Single(Dialogs.Messages)
        Assert.StartsWith("Problem finding - txtNoSuchColumn - System.Data.SqlClient.SqlException", message)
    End Sub
End Class
