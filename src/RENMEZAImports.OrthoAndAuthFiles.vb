Option Explicit On
Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports Ionic.Zip
Imports System.Xml

Partial Public Class RENMEZAImports

    ''' <summary>
    ''' Reads each row of the Agreement table, looks up the member, dependant and practice, replaces
    ''' any orthodontic rows already stored for that member, dependant and agreement number, and
    ''' then inserts one row per tariff line. Rows that fail a lookup are not posted; they are
    ''' gathered into one error text that is mailed once at the end.
    ''' </summary>
    Public Shared Sub PostOrtho(ByVal ds As DataSet, ByVal xFile As String)
        ' A DataSet with no tables ends the run with no lookups and no mail.
        If ds.Tables.Count = 0 Then Exit Sub

        Dim sqlConnection1 As New SqlClient.SqlConnection(GetSqlConnection(My.Settings.conClaims))
        Dim FailedRecord As Integer
        Dim i As Integer
        ' When any table exists, the Agreement table must exist, because its row count drives the
        ' loop.
        Dim iRec As Integer = ds.Tables("Agreement").Rows.Count
        Dim APOrtho As String = Nothing
        Dim memArray As Object
        Dim DepArray As Object
        Dim memID As Integer
        Dim depID As Integer
        Dim xMemberNo As String
        Dim strMemberNumber As String
        Dim strDependantNumber As String
        Dim agreementDetailID As Integer
        Dim DentalPracNo As String
        Dim xPartner As String
        Dim xPracticeNode As String
        Dim PracID As Integer
        Dim xTariff As String
        Dim xAdd As String
        Dim ArrDenPrac As Object
        Dim xQuoteDate As Date
        Dim dRows() As DataRow
        Dim dsInvoice As DataSet
        Dim rw As DataRow
        Dim dtTariffDetail As DataTable
        Dim dtNow As Date
        Dim dataDate As String
        Dim accFull As Double
        Dim AccInitial As Double
        Dim AccMonthly As Double
        Dim NumOfPayments As Integer
        Dim FindXMember As String
        Dim dsDup As DataSet
        Dim DaDup As SqlClient.SqlDataAdapter
        Dim CBdup As SqlClient.SqlCommandBuilder
        Dim rDup As DataRow

        For i = 0 To iRec - 1
            xMemberNo = ds.Tables("Agreement").Rows(i).Item("Agreement-Number")
            strMemberNumber = ds.Tables("Agreement").Rows(i).Item("Member-Number")
            strDependantNumber = ds.Tables("Agreement").Rows(i).Item("Dependant-Number")
            xPracticeNode = ds.Tables("Agreement").Rows(i).Item("Practice")
            xPartner = ds.Tables("Agreement").Rows(i).Item("Partner")
            xQuoteDate = ds.Tables("Agreement").Rows(i).Item("Quote-Date")
            agreementDetailID = ds.Tables("Agreement").Rows(i).Item("Agreement_ID")
            ' This is cleared on every row, so a practice found for an earlier agreement cannot
            ' count for a later one.
            DentalPracNo = Nothing
            'get MEMBER Scheme ID from the Member details lookup in database
            FindXMember = bdQuickFind(GetSqlConnection(My.Settings.conClaims), "tMemNumber", strMemberNumber, "lstMemberDependant", "", "", "MemberSchemeID", Nothing)
            ' The lookup result is split on "|". The member scheme id is taken from the second
            ' field, and the dependant id from the third field of the second lookup.
            If Not String.IsNullOrEmpty(FindXMember) Then
                memArray = FindXMember.Split("|")
                memID = memArray(1)

                'Get DependantID 
                FindXMember = bdQuickFind(GetSqlConnection(My.Settings.conClaims), "tMemNumber", strMemberNumber, "lstMemberDependant", "nDepID", strDependantNumber, "MemberDetailsID", Nothing)
                If Not String.IsNullOrEmpty(FindXMember) Then
                    DepArray = FindXMember.Split("|")
                    depID = DepArray(2)
                    'Find Dentist practice
                    DentalPracNo = bdQuickFind(GetSqlConnection(My.Settings.conClaims), "nPracNo", xPracticeNode, "tblMHCP", "", "", "id", Nothing)

                End If

            Else
                FailedRecord += 1
            End If


            ' At this point FindXMember holds the latest lookup that ran. An empty member lookup
            ' or an empty dependant lookup is reported as an invalid member dependant. A practice
            ' message appears only when both of those lookups succeeded. Record numbers in the
            ' text start at 0.
            If String.IsNullOrEmpty(FindXMember) Or String.IsNullOrEmpty(DentalPracNo) Then
                If Not String.IsNullOrEmpty(FindXMember) Then
                    APOrtho = APOrtho & "Could not load Record No " & i & " from your file name (Practice " & xPracticeNode & " is invalid) - " & xFile & vbCrLf
                Else
                    APOrtho = APOrtho & "Could not load Record No " & i & " from your file name (Member dependant  " & strMemberNumber & " is invalid) - " & xFile & vbCrLf
                End If
            Else

                'Get the practice ID
                ArrDenPrac = DentalPracNo.Split("|")
                PracID = ArrDenPrac(1)
                xAdd = "Select id from tblMemOrthodontics where FK_MemberID = " & memID & " and FK_DependantID = " & depID & " and tAuth = @tAuth"

                'Check Duplicate

                dsDup = New DataSet
                DaDup = New Data.SqlClient.SqlDataAdapter(xAdd, sqlConnection1)
                DaDup.SelectCommand.Parameters.AddWithValue("@tAuth", xMemberNo)
                CBdup = New SqlClient.SqlCommandBuilder(DaDup)

                DaDup.Fill(dsDup, "Duplicate")

                Dim xStatus As String
                ' Existing rows for the same member, dependant and agreement number (tAuth) are
                ' deleted first, so loading the same file again replaces those rows instead of
                ' adding new ones. The command builder needs a key on tblMemOrthodontics to
                ' produce the DELETE.
                If dsDup.Tables("Duplicate").Rows.Count > 0 Then
                    For Each rDup In dsDup.Tables("Duplicate").Rows
                        rDup.Delete()
                    Next
                End If

                DaDup.Update(dsDup, "duplicate")


                ' Both variables are pasted into the INSERT text unquoted, so the literal "Null"
                ' becomes SQL NULL in two columns.
                xStatus = "Null"
                xAdd = "Null"

                ' Rows.Find needs a primary key on Tariff-Details, taken from the loaded schema.
                ' The agreement id is then replaced by that row's Tariff-Details_ID, which links
                ' it to the Tariff-Detail rows.
                rw = ds.Tables("Tariff-Details").Rows.Find(agreementDetailID)
                agreementDetailID = rw("Tariff-Details_ID")

                dtNow = Now()
                dataDate = Format(dtNow, "MM/dd/yyyy")

                Dim FilteredTariffData As String
                FilteredTariffData = "[Tariff-Details_id] = " & agreementDetailID

                ' Clone copies only the schema, so dsInvoice ends up holding just the
                ' Tariff-Detail rows imported below for this agreement.
                dsInvoice = ds.Clone

                'the SELECT statment rejects deleted rows.
                dRows = ds.Tables("Tariff-Detail").Select(FilteredTariffData)

                dtTariffDetail = dsInvoice.Tables("Tariff-Detail")
                For Each rw In dRows
                    dsInvoice.Tables("Tariff-Detail").ImportRow(rw)
                Next
                Dim TotalTariffRow As Integer
                Dim TariffRow As Integer
                TotalTariffRow = dsInvoice.Tables("Tariff-Detail").Rows.Count
                For TariffRow = 0 To TotalTariffRow - 1
                    xTariff = dsInvoice.Tables("Tariff-Detail").Rows.Item(TariffRow).Item("Tariff")
                    accFull = dsInvoice.Tables("Tariff-Detail").Rows.Item(TariffRow).Item("Accept-Full")
                    AccInitial = dsInvoice.Tables("Tariff-Detail").Rows.Item(TariffRow).Item("Accept-Initial")
                    AccMonthly = dsInvoice.Tables("Tariff-Detail").Rows.Item(TariffRow).Item("Accept-Monthly")
                    NumOfPayments = 0
                    If AccMonthly > 0 Then
                        ' The Double quotient is rounded when it is assigned to the Integer. For
                        ' example, full 1000, initial 200 and monthly 100 give 8, while monthly
                        ' 300 gives 2.67, which becomes 3. With no monthly amount the count stays
                        ' 0.
                        NumOfPayments = (accFull - AccInitial) / AccMonthly
                    End If


                    'Insert line into Table
                    Dim InsToCliQry As String
                    ' The VALUES list has no column list and holds 22 values. The non-identity
                    ' columns of tblMemOrthodontics must match this count and order exactly.
                    InsToCliQry = "Insert into tblMemOrthodontics Values(" & memID & "," & _
                                   depID & "," & _
                                   PracID & "," & _
                                   "@AgreementNo," & _
                                   xStatus & "," & _
                                   xAdd & "," & _
                                   "@Tariff," & _
                                   "@AccFull," & _
                                   "@AccInitial," & _
                                   "@AccMonthly," & _
                                   NumOfPayments & "," & _
                                   0 & "," & _
                                   0 & "," & _
                                   "@UserName," & _
                                   "@DataDate," & _
                                   "@FileName, @QuoteDate, 0,0,0, NULL, NULL)"

                    Dim cnInsToCliQry As SqlConnection
                    Dim cmdInsToCliQry As SqlCommand

                    ' A new connection is opened and closed for each tariff line.
                    cnInsToCliQry = New SqlConnection(GetSqlConnection(GetSqlConnection(My.Settings.conClaims)))

                    cnInsToCliQry.Open()
                    cmdInsToCliQry = New SqlCommand(InsToCliQry, cnInsToCliQry)
                    cmdInsToCliQry.Parameters.AddWithValue("@AgreementNo", xMemberNo)
                    cmdInsToCliQry.Parameters.AddWithValue("@Tariff", xTariff)
                    cmdInsToCliQry.Parameters.AddWithValue("@AccFull", accFull)
                    cmdInsToCliQry.Parameters.AddWithValue("@AccInitial", AccInitial)
                    cmdInsToCliQry.Parameters.AddWithValue("@AccMonthly", AccMonthly)
                    cmdInsToCliQry.Parameters.AddWithValue("@UserName", My.User.Name)
                    cmdInsToCliQry.Parameters.AddWithValue("@DataDate", dataDate)
                    cmdInsToCliQry.Parameters.AddWithValue("@FileName", If(xFile, ""))
                    cmdInsToCliQry.Parameters.AddWithValue("@QuoteDate", xQuoteDate.ToString("MM/dd/yyyy"))
                    cmdInsToCliQry.ExecuteNonQuery()
                    cnInsToCliQry.Close()

                Next

                dsInvoice.Dispose()

            End If

        Next


        ' Errors from every row are sent together in one message after the loop.
        If Not String.IsNullOrEmpty(APOrtho) Then
            SendErrMail(APOrtho, "Error Report - Ortho File Loading")
        End If

    End Sub
    Public Shared Sub SendErrMail(ByVal xMsg As String, ByVal xSbj As String)
        Dim EmailColl As ArrayList
        Dim sendToMail As String
        Try
            sendToMail = "edi.support@mail.example"
            ' The message object supplies only the sender and the subject used below. Its body is
            ' not what gets sent.
            Dim msg As New Net.Mail.MailMessage(New Net.Mail.MailAddress("FileLoadError@mail.example"), New Net.Mail.MailAddress(sendToMail))
            With msg
                .Subject = "Ortho File loading Error"
                .Body = xMsg
            End With

            ' This must fill dsLogon with an FTPDetails table. The emailCC value of its first row
            ' is used as the CC address.
            GetLogonDetails("Mem")
            EmailColl = New ArrayList
            ' Items 0, 2 and 3 of the returned mail parameters are passed to SendAuthMail, so the
            ' list must hold at least four entries.
            EmailColl = frmManageSettings.GetMailParameters(My.Settings.AppMailType)
            ' The text that is sent is placed in this shared field, with a sign-off added to it.
            TestEmailVariable.xBody = xMsg & vbCrLf & "Regards" & vbCrLf & "Fenritro EDI Team"
            frmManageSettings.SendAuthMail(EmailColl(0), EmailColl(2), EmailColl(3), sendToMail, msg.From.ToString, dsLogon.Tables("FTPDetails").Rows(0).Item("emailCC").ToString, _
                                           "edi.team@mail.example", msg.Subject.ToString, "")
        Catch ex As Exception
            ' Any failure is shown to the user and not rethrown, so the caller carries on as if
            ' the mail had been sent.
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Shared Sub UnzipFiles(ByVal xFile As String, ByVal xStoreDir As String, ByVal xReadDir As String)
        Try
            ' The folder and file name are joined directly, so xReadDir must end with a path
            ' separator.
            Using zip As ZipFile = ZipFile.Read(xReadDir & xFile)
                Dim e As ZipEntry
                For Each e In zip
                    e.Extract(xStoreDir, ExtractExistingFileAction.OverwriteSilently)
                Next
            End Using

            ' IsUnzipped is the shared result flag that ReadAuthFiles reads. Only a ZipException
            ' clears it. Any other exception leaves it unchanged and passes out of this method.
            IsUnzipped = True
        Catch err As ZipException
            MsgBox(err.Message)
            IsUnzipped = False
        End Try

    End Sub
    Public Shared Sub ReadAuthFiles()
        Dim dirinfo As New System.IO.DirectoryInfo(My.Settings.strRENMEZAImpDir)
        Dim xFileDetail As System.IO.FileInfo
        Dim xFile As System.IO.FileInfo() = dirinfo.GetFiles("Auth*.zip")
        If xFile.Length = 0 Then Exit Sub
        Dim XMLPath As String
        Dim tmpDataset As DataSet
        Dim objXmlDoc As System.Xml.XmlDataDocument
        Dim objReader As XmlTextReader
        For Each xFileDetail In xFile
            Try
                UnzipFiles(xFileDetail.Name, My.Settings.strRENMEZAImpDir, My.Settings.strRENMEZAImpDir)
                ' Archives that fail to extract are left where they are, so they are tried again
                ' on the next run.
                If Not IsUnzipped Then Continue For
                XMLPath = xFileDetail.FullName
                ' This expects the extracted XML to share the archive's name with an xml
                ' extension. Every "zip" in the full path is replaced, including any in folder
                ' names.
                XMLPath = XMLPath.Replace("zip", "xml")
                objReader = New XmlTextReader(XMLPath)
                ' Clearing the resolver stops the reader from fetching external DTDs or entities.
                objReader.XmlResolver = Nothing
                objXmlDoc = New XmlDataDocument
                tmpDataset = objXmlDoc.DataSet
                ' The schema has to be in the DataSet before Load, so that XmlDataDocument can map
                ' the elements into tables. A second reader is needed because this first one has
                ' been read through to the end.
                tmpDataset.ReadXmlSchema(objReader)
                objReader.Close()
                objReader = New XmlTextReader(XMLPath)
                objReader.XmlResolver = Nothing
                objReader.WhitespaceHandling = WhitespaceHandling.None
                objXmlDoc.Load(objReader)
                objReader.Close()

                ' Only files whose twelfth character is a dot are posted. For example,
                ' "Auth1234567.zip" has an eleven-character base name and qualifies. Other names
                ' are still backed up and deleted without being posted.
                If xFileDetail.Name.Substring(11, 1) = "." Then
                    PostAuth(tmpDataset, XMLPath)
                End If

                ''Move the zip file to Backup drive
                xFileDetail.CopyTo(My.Settings.strRENMEZABackupDir & xFileDetail.Name, True)

                ''Erase imported File from Drive
                xFileDetail.Delete()

                If System.IO.File.Exists(XMLPath) = True Then
                    System.IO.File.Delete(XMLPath)
                End If

            Catch ex As XmlException
                ' Only XML errors are caught here. In that case the archive is not backed up or
                ' deleted, and the extracted XML stays on disk.
                MsgBox("Oh shit " & ex.Message)
            End Try
        Next
    End Sub

End Class
