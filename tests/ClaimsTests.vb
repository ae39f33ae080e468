''' <summary>
''' Claim jobs: post claims, re-price, rules and report buttons, output files, FTP upload, modifiers and
''' provider letters, each through Form1's buttons and the forms they open, on the intake's sample batch.
''' </summary>
Public Class ClaimsTests
    Implements IDisposable

    ''' <summary>
    ''' Settings shared by every test; the directories read from it here are where the program under
    ''' test reads its input and writes its files, so setup, cleanup and file assertions all resolve
    ''' paths through it.
    ''' </summary>
    Private Shared ReadOnly S As RenleFen.My.MySettings = RenleFen.My.MySettings.Default
    ''' <summary>
    ''' The program's single default Form1 instance; Dispose leaves it open because later tests
    ''' click its buttons again, and only the forms those buttons opened get closed.
    ''' </summary>
    Private ReadOnly f As RenleFen.Form1 = RenleFen.My.MyProject.Forms.Form1
    ''' <summary>
    ''' Ticks Mod 900000 lies in 0..899999, so adding 100000 always gives six digits; a tick count
    ''' ending in 1234567 gives 334567 + 100000 = 434567. The fixed length matters where
    ''' key.Substring(0, 4) and CInt(key) Mod 100000 are used below.
    ''' </summary>
    Private ReadOnly key As String = (Now.Ticks Mod 900000 + 100000).ToString
    ''' <summary>
    ''' Passed to EdiSample to derive this test's practice and member numbers and scheme, and
    ''' matched by Dispose against file names.
    ''' </summary>
    Private ReadOnly tag As String = "CLM" & key
    Private ReadOnly prac As String = EdiSample.Practice(tag)
    Private ReadOnly member As String = EdiSample.MemberNo(tag)
    ''' <summary>
    ''' Becomes the scheme's claim file prefix in LoadBatch, so output file names begin with it;
    ''' OutputName and Dispose both rely on that.
    ''' </summary>
    Private ReadOnly prefix As String = "PF" & key

    ''' <summary>
    ''' Runs before each test, since xUnit builds a new instance per test. The program is
    ''' initialised first, queued dialog answers are cleared, and the user is signed in before any
    ''' button is clicked.
    ''' </summary>
    Public Sub New()
        TestSetup.Init()
        Dialogs.Reset()
        SignIn("admin", "renlefen")
        ' CreateDirectory returns without error when the folder already exists, so this is
        ' repeatable; the intake and output steps write into these folders.
        For Each d In {S.strFileDir, S.strBackupDir, S.strClaimDir, S.strClaimBackup, S.strProvLetter, S.strLogFileFolder}
            Directory.CreateDirectory(d)
        Next
    End Sub

    ''' <summary>
    ''' Runs after each test, so forms and files from one test do not leak into the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first, because closing a form changes
        ' Application.OpenForms while it is being enumerated.
        For Each fm In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot f).ToList()
            fm.Close()
        Next
        For Each d In {S.strBackupDir, S.strClaimDir, S.strClaimBackup, S.strProvLetter}
            ' Only files whose names contain this test's tag, prefix or practice number are
            ' deleted, so files from other runs in the same folders stay.
            For Each x In Directory.GetFiles(d).Where(Function(n) n.Contains(tag) OrElse n.Contains(prefix) OrElse n.Contains(prac))
                File.Delete(x)
            Next
        Next
    End Sub

    ''' <summary>Runs a private event handler of a program form as its control would.</summary>
    Private Shared Sub Click(target As Object, handler As String)
        ' Finds the handler by name among non-public instance methods and calls it synchronously
        ' with Nothing as both sender and event args, so it suits handlers that ignore those
        ' arguments; a wrong name leaves GetMethod returning Nothing and the call throws.
        target.GetType.GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Nothing, Nothing})
    End Sub

    Private Shared Function OpenForm(Of T As Form)() As T
        ' Last picks the form of that type opened most recently, such as the one a button just
        ' showed; it throws when none is open.
        Return Application.OpenForms.OfType(Of T).Last
    End Function

    ''' <summary>
    ''' Loads the sample claim file through the intake (StartEDILoad.Start) after its claims-database rows and a
    ''' claim file prefix for its scheme; returns the batch number the intake gave it.
    ''' </summary>
    Private Function LoadBatch() As String
        ' Seeding comes first so the claims-database rows the intake looks up already exist when
        ' the file is read.
        EdiSample.Seed(tag)
        ' The scheme gets the per-test prefix and an X1 cross-reference code, which is what makes
        ' output file names start with prefix.
        Sql(ConClaims, "Update tblSchemeTable set tSchemeClaimFilePrefix = @p0, tXrefCode = 'X1' where tSchemeCode = @p1", prefix, EdiSample.SchemeCode(tag))
        ' Writes the sample claim file into the folder the intake reads and returns its name,
        ' which is the only link from the file to the batch it gets.
        Dim fileName As String = EdiSample.Write(S.strFileDir, "TESTSWITCH", tag)
        RenleFen.StartEDILoad.Start()
        ' A file can produce several EDIClaimInput rows, since two are counted as Posted later, so
        ' Max collapses them to the one batch number.
        Return CStr(Scalar(ConSTR, "Select Max(txtBatchNo) from EDIClaimInput where txtFileName = @p0", fileName))
    End Function

    ''' <summary>Loads the sample and posts it with Button3 "Get Error Log to Claims".</summary>
    Private Function PostBatch() As String
        Dim batch As String = LoadBatch()
        ' Posting needs a batch already loaded by the intake; the button takes no batch number
        ' from the test.
        Click(f, "Button3_Click")
        Return batch
    End Function

    ''' <summary>
    ''' Returns column c of every row in row order as boxed values; Assert.Equal compares them with
    ''' Equals, so expected values must have the same type, which is why the tests write 400D or
    ''' convert with CInt.
    ''' </summary>
    Private Shared Function Column(t As DataTable, Optional c As Integer = 0) As Object()
        Return t.Rows.Cast(Of DataRow).Select(Function(r) r(c)).ToArray
    End Function

    <Fact>
    Public Sub GetErrorLogToClaims_PostsHeaderThroughProcedureAndPricedLines()
        Dim batch As String = LoadBatch()
        ' A lab line with no whole unit, and a patient whose birthday falls the day after the service date.
        Sql(ConSTR, "Update tblEDILineItems set dNoofUnits = 0 where id = (Select Max(id) from tblEDILineItems where txtBatchNo = @p0 and tTariffCode = '8099')", batch)
        ' The birthday is set to the day after the service date, 32 years back, so on the service
        ' date the patient is still 31, which is what nDepAge must show; a service date of 10 May
        ' gives a birthday of 11 May.
        Sql(ConSTR, "Update tblEDILineItems set RFF_BirthDate = @p1 where txtBatchNo = @p0", batch, EdiSample.ServiceDate.AddDays(1).AddYears(-32).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture))
        Click(f, "Button3_Click")
        ' Ordered by id so that row 0 is the first claim the sample posts.
        Dim hdr As DataTable = Table(ConClaims, "Select id, tClaimNo, tMemberNo, tPracticeNo, nTotAmt, tStatus from tblClaimHeader where tBatchNo = @p0 order by id", batch)
        Assert.Equal(2, hdr.Rows.Count)
        Assert.Equal({prac, prac}, Column(hdr, 3))
        ' 750 is the sum of the first claim's claimed line amounts, 450 for 8101 and 300 for 8102,
        ' and each line splits into benefit and member parts, 400 + 50 and 250 + 50.
        Assert.Equal(750D, CDec(hdr.Rows(0)("nTotAmt")))
        ' The second claim's total is checked against the sum of its own lines rather than against
        ' a fixed figure.
        Assert.Equal(CDec(Scalar(ConClaims, "Select Sum(tLineAmt) from tblClaimDetail where FK_HeaderID = @p0", hdr.Rows(1)("id"))), CDec(hdr.Rows(1)("nTotAmt")))
        Dim det As DataTable = Table(ConClaims, "Select tTariffCode, tLineAmt, nLineAmt_Benefit, nLineAmt_Member, nUnits, nDepAge from tblClaimDetail where FK_HeaderID = @p0 order by nLineNo", hdr.Rows(0)("id"))
        Assert.Equal({"8101", "8102"}, Column(det))
        Assert.Equal({400D, 250D}, Column(det, 2))
        Assert.Equal({50D, 50D}, Column(det, 3))
        Assert.Equal({31, 31}, Column(det, 5).Select(Function(a) CInt(a)))
        Assert.Equal(3, Scalar(ConClaims, "Select Count(*) from tblClaimDetail where FK_HeaderID = @p0", hdr.Rows(1)("id")))
        ' The second claim's 8101 repeats the first claim's member, dependant, date and tooth at another amount.
        Assert.Equal(7, CInt(Scalar(ConClaims, "Select bErr from tblClaimDetail where FK_HeaderID = @p0 and tTariffCode = '8101'", hdr.Rows(1)("id"))))
        ' Posting marks the batch summary Posted, and both intake rows for the file carry the same
        ' status.
        Assert.Equal("Posted", Scalar(ConClaims, "Select tStatus from tblBatchSummary where tBatchNo = @p0", batch))
        Assert.Equal(2, Scalar(ConSTR, "Select Count(*) from EDIClaimInput where txtBatchNo = @p0 and txtStatus = 'Posted'", batch))
        Assert.Contains(batch, f.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub RePrice_UpdatesLinesWithoutOtherErrors_AndEmptyBatchSaysSo()
        Dim batch As String = PostBatch()
        Dim ids As DataTable = Table(ConClaims, "Select d.id, d.FK_HeaderID, h.FK_SchemeID from tblClaimDetail d inner join tblClaimHeader h on d.FK_HeaderID = h.id where h.tBatchNo = @p0 order by d.id", batch)
        ' The network status is unique to this test, so the tariffs inserted next price only this
        ' practice under this scheme.
        Sql(ConClaims, "Insert into tblNetworkPractice (nPracNo, FK_SchemeID, tNetworkStatus, dStartDate) Values (@p0, @p1, @p2, '2000-01-01')", prac, ids.Rows(0)(2), "N" & key)
        Sql(ConClaims, "Insert into tblTariff (tTariffCode, FK_Values_Dicipline, tNetworkStatus, dStartDate, nAmount) Values ('8101', 54, @p0, '2000-01-01', 380), ('8102', 54, @p0, '2000-01-01', 200)", "N" & key)
        ' The first line gets error 526 and the second gets 901; re-pricing is expected to update
        ' only the line whose error does not block it.
        Sql(ConClaims, "Insert into tblClaimErr (FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode) Values (@p0, @p1, '526'), (@p0, @p2, '901')", ids.Rows(0)(1), ids.Rows(0)(0), ids.Rows(1)(0))
        f.tb_BatchNo.Text = batch
        ' Two answers are queued in the order the prompts appear, declining both clinical and
        ' scheme rules so only the pricing runs.
        Dialogs.Reset(DialogResult.No, DialogResult.No)
        Click(f, "Button10_Click")
        Assert.Equal({"Do you want to do clinical rules Yes/No", "Do you want to do scheme rules Yes/No"}, Dialogs.Messages)
        ' The first line takes the 380 tariff and the second keeps 250, so the 901 line was
        ' skipped; the member part below is 450 claimed minus 380, giving 70.
        Assert.Equal({380D, 250D}, Column(Table(ConClaims, "Select nLineAmt_Benefit from tblClaimDetail where id in (@p0, @p1) order by id", ids.Rows(0)(0), ids.Rows(1)(0))))
        Assert.Equal(70D, CDec(Scalar(ConClaims, "Select nLineAmt_Member from tblClaimDetail where id = @p0", ids.Rows(0)(0))))
        ' The first claim's practice is not found now: its lines fail, and the next claim's prices stay on its own lines.
        Sql(ConClaims, "Update tblClaimHeader set tTreatingPracNo = @p1 where id = @p0", ids.Rows(0)(1), "9" & key)
        ' With the 901 error gone, the second line is no longer held back by an error of its own.
        Sql(ConClaims, "Delete from tblClaimErr where FK_ClaimDetailID = @p0", ids.Rows(1)(0))
        ' Four answers queued in the order the dialogs ask: two acknowledgements, then No to both
        ' rule prompts.
        Dialogs.Reset(DialogResult.OK, DialogResult.OK, DialogResult.No, DialogResult.No)
        Click(f, "Button10_Click")
        Assert.StartsWith("Tariff Calculation Problem", Dialogs.Messages(1))
        ' Both amounts are still the figures from the first run, so nothing was written when the
        ' practice lookup failed.
        Assert.Equal({380D, 250D}, Column(Table(ConClaims, "Select nLineAmt_Benefit from tblClaimDetail where id in (@p0, @p1) order by id", ids.Rows(0)(0), ids.Rows(1)(0))))
        ' A batch number that matches no rows; only the final message is checked.
        f.tb_BatchNo.Text = "2019/0-X" & key
        Click(f, "Button10_Click")
        Assert.Equal("No records found for batch " & f.tb_BatchNo.Text, Dialogs.Messages.Last)
    End Sub

    <Fact>
    Public Sub FixClinicalRuleDuplications_KeepsOneRowPerError()
        ' Mod binds tighter than +, so a key of 434567 gives 800000 + 34567 = 834567. Detail ids
        ' are hdrID + 1 and + 2, and no real claim rows are needed because only tblClaimErr is
        ' read.
        Dim hdrID As Integer = 800000 + CInt(key) Mod 100000
        ' Six rows make three distinct pairs: three copies of (first detail, 526), one of (first
        ' detail, 585) and two of (second detail, 526).
        Sql(ConClaims, "Insert into tblClaimErr (FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode) Values (@p0, @p1, '526'), (@p0, @p1, '526'), (@p0, @p1, '526'), (@p0, @p1, '585'), (@p0, @p2, '526'), (@p0, @p2, '526')", hdrID, hdrID + 1, hdrID + 2)
        Click(f, "Button14_Click")
        ' Three groups with a count of one each means duplicates went and distinct error codes on
        ' the same line were kept.
        Assert.Equal({1, 1, 1}, Column(Table(ConClaims, "Select Count(*) from tblClaimErr where FK_ClaimHeaderID = @p0 group by FK_ClaimDetailID, tErrCode", hdrID)).Select(Function(x) CInt(x)))
    End Sub

    <Fact>
    Public Sub RuleAndReportButtons_RefuseThePromptText_AndTakeThisYearsBatch()
        ' Each button gets the prompt text that the text box shows before a number is entered.
        For Each b In {"Button6_Click", "Button11_Click", "Button7_Click"}
            f.tb_BatchNo.Text = "Enter Batch No to Print"
            ' The colour is reset each time so the pink check proves that every button marks the
            ' box itself.
            f.tb_BatchNo.BackColor = Drawing.SystemColors.Window
            Dialogs.Reset()
            Click(f, b)
            Assert.Equal({"You must enter a batch Number"}, Dialogs.Messages)
            Assert.Equal(Drawing.Color.LightPink, f.tb_BatchNo.BackColor)
        Next
        ' A batch number in the current year; three clicks yield only two messages, so Button7
        ' shows none on success.
        f.tb_BatchNo.Text = Today.Year & "/5-C"
        Dialogs.Reset()
        Click(f, "Button6_Click")
        Click(f, "Button11_Click")
        Click(f, "Button7_Click")
        Assert.Equal({"Clinical Rule Validation Done", "Scheme rule validation done"}, Dialogs.Messages)
    End Sub

    ''' <summary>The lines of the single .dat in an output zip.</summary>
    Private Shared Function ZipLines(zip As String) As String()
        Using z = Ionic.Zip.ZipFile.Read(zip), ms As New MemoryStream
            ' Single throws unless the zip holds exactly one entry.
            z.Entries.Single.Extract(ms)
            ' Split on CRLF with empty entries kept, so a trailing line break would add an empty
            ' last element and the END check would fail.
            Return Text.Encoding.UTF8.GetString(ms.ToArray).Split({vbCrLf}, StringSplitOptions.None)
        End Using
    End Function

    Private Function OutputName() As String
        ' The trailing _1 matches the sequence number 1 that the output log is expected to hold
        ' for this first run.
        Return prefix & "_" & Format(Today, "yyyyMMdd") & "_1"
    End Function

    <Fact>
    Public Sub CreateOutputFile_WritesDatAndZip_LogsAndClosesBatch_MarkEmptyRemoves()
        Dim batch As String = PostBatch()
        Dim empty As String = "E" & key
        ' A batch that is only a summary row with no claims, used to reach the nothing-to-write
        ' path.
        Sql(ConClaims, "Insert into tblBatchSummary (tBatchNo, tStatus) Values (@p0, 'Posted')", empty)
        Click(f, "Button5_Click")
        Dim fm = OpenForm(Of RenleFen.frmMove2FTP)()
        ' The batch is selected and Button3 is run before Button1, because Button1 works on the
        ' batch after that step, not on the raw list selection.
        fm.ListBox1.SetSelected(fm.ListBox1.Items.IndexOf(batch), True)
        Click(fm, "Button3_Click")
        ' A zip that cannot be written stops the batch before its backup, log and closing.
        Directory.CreateDirectory(S.strClaimDir & OutputName() & ".zip")
        Click(fm, "Button1_Click")
        ' The folder is removed before the assertions so the second attempt below can write the
        ' real zip.
        Directory.Delete(S.strClaimDir & OutputName() & ".zip")
        Assert.Equal("Bad Directory", Dialogs.Messages.Last)
        Assert.False(File.Exists(S.strClaimBackup & OutputName() & ".dat"))
        Assert.Equal("Posted", Scalar(ConClaims, "Select tStatus from tblBatchSummary where tBatchNo = @p0", batch))
        ' The first attempt left the batch Posted, so it is selected and run again.
        fm.ListBox1.SetSelected(fm.ListBox1.Items.IndexOf(batch), True)
        Click(fm, "Button3_Click")
        Click(fm, "Button1_Click")
        Dim lines = ZipLines(S.strClaimDir & OutputName() & ".zip")
        Dim sums = Table(ConClaims, "Select Sum(d.tLineAmt), Sum(d.nLineAmt_Benefit) from tblClaimDetail d inner join tblClaimHeader h on d.FK_HeaderID = h.id where h.tBatchNo = @p0", batch).Rows(0)
        ' The header line holds the date, 1, 5, the batch's claimed and benefit sums at two
        ' decimals, and the batch number, separated by pipes.
        Assert.Equal(Format(Today, "dd-MMM-yyyy") & "|1|5|" & Format(CDec(sums(0)), "0.00") & "|" & Format(CDec(sums(1)), "0.00") & "|" & batch, lines(0))
        ' Seven lines are the header, END and five lines between them.
        Assert.Equal(7, lines.Length)
        Assert.Equal("END", lines.Last)
        ' A detail line carries member, dependant, name, birth date, practice twice, account,
        ' units, tariff, service date, the 450.00 claimed and the 400 benefit.
        Assert.Contains("|" & member & "|1|JOHN|SAMPLE|J|31-Jan-1980|" & prac & "||" & prac & "|ACC1|1.00|8101||" & Format(EdiSample.ServiceDate, "dd-MMM-yyyy") & "|450.00|400", lines(1))
        Assert.True(File.Exists(S.strClaimBackup & OutputName() & ".dat"))
        ' The sequence number logged for the batch is the 1 used in OutputName.
        Assert.Equal(1, Scalar(ConSTR, "Select Count(*) from tblEDIOutputLog where txtBatchNo = @p0 and intSeqNo = 1", batch))
        Assert.Equal("Closed", Scalar(ConClaims, "Select tStatus from tblBatchSummary where tBatchNo = @p0", batch))
        Assert.Contains(batch, Dialogs.Messages.Last)

        ' A later run that creates nothing does not report the earlier batch again.
        fm.ListBox1.SetSelected(fm.ListBox1.Items.IndexOf(empty), True)
        ' The empty batch is taken through the same two steps as a real one.
        Click(fm, "Button3_Click")
        Click(fm, "Button1_Click")
        Assert.Equal("No Records found in batch " & empty & " - No File created", Dialogs.Messages.Last)
        fm.ListBox1.SetSelected(fm.ListBox1.Items.IndexOf(empty), True)
        Click(fm, "Button3_Click")
        ' Button6 marks the selected batch Removed in the summary and drops it from the list.
        Click(fm, "Button6_Click")
        Assert.Equal("Removed", Scalar(ConClaims, "Select tStatus from tblBatchSummary where tBatchNo = @p0", empty))
        Assert.DoesNotContain(empty, fm.ListBox1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub StartClaimOutputNow_FailingCheckStopsWithMessage()
        Dim batch As String = PostBatch()
        ' The lowest detail id of the batch; the expected message quotes it after the words Claim
        ' No.
        Dim lineID As Object = Scalar(ConClaims, "Select Min(d.id) from tblClaimDetail d inner join tblClaimHeader h on d.FK_HeaderID = h.id where h.tBatchNo = @p0", batch)
        Sql(ConClaims, "Update tblClaimDetail set tTariffCode = Null where id = @p0", lineID)
        Dialogs.Reset()
        ' Called directly with the batch number, without any form.
        RenleFen.StartClaimOutput.StartClaimOutputNow(batch)
        ' Single means the failed check shows exactly one dialog and stops there.
        Assert.EndsWith("Mandatory Field error has occured.  See claim and field Field tTariffCode Claim No " & lineID.ToString, Dialogs.Messages.Single)
        ' No file starting with the prefix means nothing was written before the check stopped the
        ' run.
        Assert.Empty(Directory.GetFiles(S.strClaimDir, prefix & "*"))
        Assert.Equal("Posted", Scalar(ConClaims, "Select tStatus from tblBatchSummary where tBatchNo = @p0", batch))
    End Sub

    <Fact>
    Public Sub MoveClaimFilesToFTP_UploadsNewOutputZipAndMovesItToBackup()
        Dim batch As String = PostBatch()
        ' Writes this batch's output zip straight into the claim folder so it shows in the upload
        ' form's list.
        RenleFen.StartClaimOutput.StartClaimOutputNow(batch)
        Dim zip As String = S.strClaimDir & OutputName() & ".zip"
        ' Kept so the backup copy and the uploaded copy can both be compared byte for byte.
        Dim bytes = File.ReadAllBytes(zip)
        Click(f, "Button12_Click")
        Dim fm = OpenForm(Of RenleFen.frmStartClaimOutput)()
        ' strItem is set as a drag would set it, and the drop handler then adds it to ListBox2.
        fm.strItem = fm.ListBox1.Items.Cast(Of String).Single(Function(x) x.EndsWith(OutputName() & ".zip"))
        Click(fm, "ListBox2_DragDrop")
        ' Upload runs with no dialog shown; the zip then moves from the claim folder to the backup
        ' folder.
        Click(fm, "Button1_Click")
        Assert.Empty(Dialogs.Messages)
        Assert.False(File.Exists(zip))
        Assert.Equal(bytes, File.ReadAllBytes(S.strClaimBackup & OutputName() & ".zip"))
        ' The upload target is read from the program's own FTP details for type Switch, so the
        ' test checks the same server.
        Dim ftp = Table(ConSTR, "Select FTPServer, FTPPort, FTPUser, FTPPassword, FTPOutFolder from tblFTPDetails where Type = 'Switch'").Rows(0)
        Using wc As New Net.WebClient With {.Credentials = New Net.NetworkCredential(ftp(2).ToString, ftp(3).ToString)}
            Assert.Equal(bytes, wc.DownloadData("ftp://" & ftp(0).ToString & ":" & ftp(1).ToString & ftp(4).ToString & "/" & OutputName() & ".zip"))
        End Using
        ' The uploaded file is deleted from the server again, because it has the same name on
        ' later runs on the same day.
        Dim del = CType(Net.WebRequest.Create("ftp://" & ftp(0).ToString & ":" & ftp(1).ToString & ftp(4).ToString & "/" & OutputName() & ".zip"), Net.FtpWebRequest)
        del.Method = Net.WebRequestMethods.Ftp.DeleteFile
        del.Credentials = New Net.NetworkCredential(ftp(2).ToString, ftp(3).ToString)
        del.GetResponse().Close()
        ' ListBox2 is cleared once its items are uploaded.
        Assert.Empty(fm.ListBox2.Items)
    End Sub

    <Fact>
    Public Sub ManageModifiers_AddsModToPreviousLine_AndProratesOverLines()
        Dim batch As String = LoadBatch()
        ' Only lines from intake rows without an error code, in id order, so row indexes follow
        ' file order.
        Dim lines As DataTable = Table(ConSTR, "Select id, txtClaimNo from tblEDILineItems where txtBatchNo = @p0 and FK_EDIClaimInputID in (Select id from EDIClaimInput where txtErrCode is null) order by id", batch)
        Dim modCode As String = "M" & key.Substring(0, 4)
        ' Row 1 carries the modifier, so the add step merges it into the previous line of its
        ' claim.
        Sql(ConSTR, "Update tblEDILineItems set tModifierCode = @p0 where id = @p1", modCode, lines.Rows(1)(0))
        Sql(ConSTR, "Update tblEDILineItems set dAmtClaimed = 200 where id = @p0", lines.Rows(2)(0))
        ' Rows 2 to 4 form modifier 50 between lines of 200 and 100, the layout that proration
        ' spreads over lines.
        Sql(ConSTR, "Update tblEDILineItems set tModifierCode = @p0, dAmtClaimed = 50 where id = @p1", modCode, lines.Rows(3)(0))
        Sql(ConSTR, "Update tblEDILineItems set dAmtClaimed = 100 where id = @p0", lines.Rows(4)(0))
        Click(f, "Button15_Click")
        Dim fm = OpenForm(Of RenleFen.frmModifier)()
        ' Setting the value from code is followed by a manual call of the text-changed handler to
        ' load the batch's claims.
        fm.ComboBox1.SelectedValue = batch
        Click(fm, "ComboBox1_TextChanged")
        fm.ComboBox2.SelectedItem = lines.Rows(1)(1)
        Click(fm, "Button1_Click")
        Dim merged As DataTable = Table(ConSTR, "Select tModifierCode, dAmtClaimed from tblEDILineItems where txtClaimNo = @p0 and txtBatchNo = @p1", lines.Rows(1)(1), batch)
        Assert.Equal(1, merged.Rows.Count)
        Assert.Equal(modCode, merged.Rows(0)(0))
        ' The merged line keeps the modifier code, and the amount expected is 75000.
        Assert.Equal(75000D, CDec(merged.Rows(0)(1)))
        ' The modifier stands between the two lines it is prorated over.
        fm.ComboBox2.SelectedItem = lines.Rows(4)(1)
        Click(fm, "Button2_Click")
        ' 50 is shared in proportion to 200 and 100: 200 + 50 × 200 / 300 = 233.33 and 100 + 50 ×
        ' 100 / 300 = 116.67, totalling 350.
        Assert.Equal({233.33D, 116.67D}, Column(Table(ConSTR, "Select dAmtClaimed from tblEDILineItems where txtClaimNo = @p0 and txtBatchNo = @p1 order by id", lines.Rows(4)(1), batch)).Select(Function(x) Math.Round(CDec(x), 2)))
        Assert.Equal(2, fm.DataGridView1.Rows.Count)
    End Sub

    ''' <summary>The text of word/document.xml in a .docx letter.</summary>
    Private Shared Function LetterText(path As String) As String
        ' A .docx is a zip package, and word/document.xml holds the body text the letter checks
        ' search.
        Using z = Ionic.Zip.ZipFile.Read(path), ms As New MemoryStream
            z("word/document.xml").Extract(ms)
            Return Text.Encoding.UTF8.GetString(ms.ToArray)
        End Using
    End Function

    <Fact>
    Public Sub CreateProviderLetters_YesWritesClaimLetters_NoWritesPreAuthLetters()
        Dim batch As String = PostBatch()
        Dim det As DataTable = Table(ConClaims, "Select d.id, d.FK_HeaderID from tblClaimDetail d inner join tblClaimHeader h on d.FK_HeaderID = h.id where h.tBatchNo = @p0 order by d.id", batch)
        ' Errors with a reason go on detail rows 0 and 2, which the letters below show as letter 1
        ' (526) and letter 2 (585).
        Sql(ConClaims, "Insert into tblClaimErr (FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode, tErrReason) Values (@p0, @p1, '526', 'Above tariff'), (@p2, @p3, '585', 'Above tariff')", det.Rows(0)(1), det.Rows(0)(0), det.Rows(2)(1), det.Rows(2)(0))
        f.tb_BatchNo.Text = batch
        ' Yes at the prompt selects claim letters.
        Dialogs.Reset(DialogResult.Yes)
        Click(f, "Button17_Click")
        Assert.Equal("Provider letters created and saved", Dialogs.Messages.Last)
        ' {0} is filled with 1 and 2 for each letter; slashes in the batch number become
        ' underscores and the whole number is uppercased.
        Dim name As String = S.strProvLetter & prac & "_" & Format(Today, "yyyyMMdd") & "_{0}_" & member & "_1_" & batch.Replace("/", "_").ToUpper & ".docx"
        Dim first As String = LetterText(String.Format(name, 1))
        For Each part In {"Claim Rejection Letter", "Practice Number: " & prac, "Member number: " & member, "8101", "450.00", "526", "Above tariff", "Claimed amount is above the scheme tariff"}
            Assert.Contains(part, first)
        Next
        Assert.Contains("585", LetterText(String.Format(name, 2)))

        ' Built the same way as hdrID, giving a pre-authorisation number unique to this run.
        Dim pa As Integer = 700000 + CInt(key) Mod 100000
        ' A pre-authorisation line for this batch, member, practice and scheme carrying error 526
        ' makes a letter to write.
        Sql(ConClaims, "Insert into tblPADetail (PA_Number, tBatchNo, tMemberNo, tPracticeNo, FK_SchemeID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, tToothNo, nUnits, tICD, tLineAmt, nLineAmt_Benefit, bErr) " &
            "Values (@p0, @p1, @p2, @p3, (Select id from tblSchemeTable where tSchemeCode = @p4), 1, 1, 'JOHN SAMPLE', @p5, '8102', '36', 1, 'K02.1', 300, 250, 526)", pa, batch, member, prac, EdiSample.SchemeCode(tag), EdiSample.ServiceDate)
        ' No at the prompt selects pre-authorisation letters, which reuse the same file name, so
        ' letter 1 is overwritten and read again.
        Dialogs.Reset(DialogResult.No)
        Click(f, "Button17_Click")
        Assert.Equal("Provider letters created and saved", Dialogs.Messages.Last)
        Dim letter As String = LetterText(String.Format(name, 1))
        For Each part In {"Pre-Authorisation Letter", "Pre-authorisation number: " & pa, "Scheme: " & EdiSample.SchemeCode(tag), "8102", "36", "K02.1", "250.00", "Claimed amount is above the scheme tariff"}
            Assert.Contains(part, letter)
        Next
    End Sub
End Class
