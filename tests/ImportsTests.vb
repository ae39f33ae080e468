''' <summary>
''' FTP downloads and the BHF import, the member, orthodontic and pre-authorisation imports,
''' the Manage Settings screens, Reporting and About, each run through the program's own handlers.
''' </summary>
Public Class ImportsTests
    ''' <summary>
    ''' Shared, so all tests in a run draw from one sequence.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()
    ''' <summary>
    ''' These flags find non-public instance members only, so Click can reach the forms' private
    ''' event handlers but not public methods.
    ''' </summary>
    Private Shared ReadOnly AnyPublic As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts signed in as admin. Each
    ''' test also starts with an empty answer queue and message list.
    ''' </summary>
    Public Sub New()
        TestSetup.Init()
        SignIn("admin", "renlefen")
        Dialogs.Reset()
    End Sub

    Private Shared Sub Click(target As Object, handler As String)
        ' Calls the handler as a click would, with Nothing as the sender. It returns only after
        ' the handler finishes, including any modal dialogs the Dialogs timer answers meanwhile.
        target.GetType.GetMethod(handler, AnyPublic).Invoke(target, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function Unique(digits As Integer) As String
        ' The upper bound of Random.Next is exclusive, so Unique(5) gives 10000 to 99998. The
        ' result always has exactly the requested number of digits.
        Return CStr(Rnd.Next(CInt(10 ^ (digits - 1)), CInt(10 ^ digits) - 1))
    End Function

    ''' <summary>Puts one text file in a zip in the import folder, as the member, ortho and auth files arrive.</summary>
    Private Shared Function MakeZip(zipName As String, entryName As String, content As String) As String
        ' The import folder setting is concatenated directly, so it must end with a path
        ' separator.
        Dim xPath As String = RenleFen.My.MySettings.Default.strRENMEZAImpDir & zipName
        Using zip As New Ionic.Zip.ZipFile()
            zip.AddEntry(entryName, content)
            zip.Save(xPath)
        End Using
        Return xPath
    End Function

    ''' <summary>A member with one dependant row each, as lstMemberDependant finds them; returns {scheme header id, detail ids…}.</summary>
    Private Shared Function AddMember(memNo As String, fund As String, schemeID As Integer, surname As String, first As String, ParamArray deps() As Object) As Integer()
        ' Dependants come in groups of five: dependant number, member type, first name, scheme
        ' status and ID number. Each row also gets the member's surname, the first name's initial
        ' and a fixed birth date.
        Dim ids As New List(Of Integer)
        Sql(ConClaims, "Insert into tblMemScheme (FK_SchemeID, tMemNumber, tMM_Surname, tMM_Name, tMM_Initials, tStatus, tFund) Values (@p0, @p1, @p2, @p3, @p4, 'Cur', @p5)", schemeID, memNo, surname, first, first.Substring(0, 1), fund)
        ' Max(id) takes the row just inserted for this member number. The header id is returned
        ' first, then one detail id per dependant in the order given.
        ids.Add(CInt(Scalar(ConClaims, "Select max(id) from tblMemScheme where tMemNumber = @p0", memNo)))
        For i = 0 To deps.Length - 1 Step 5
            Sql(ConClaims, "Insert into tblMemDetails (FK_MemberID, nDepID, tMemType, tSurname, tNames, tInitials, dDOB, tSchemeStatus, tIDNo) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                ids(0), deps(i), deps(i + 1), surname, deps(i + 2), CStr(deps(i + 2)).Substring(0, 1), #3/12/1987#, deps(i + 3), deps(i + 4))
            ids.Add(CInt(Scalar(ConClaims, "Select max(id) from tblMemDetails where FK_MemberID = @p0", ids(0))))
        Next
        Return ids.ToArray
    End Function

    Private Shared Function FtpRow(xType As String) As DataRow
        ' Returns the first settings row of that type and throws if there is none.
        Return Table(ConSTR, "Select * from tblFTPDetails where Type = @p0", xType).Rows(0)
    End Function

    Private Shared Function FtpUri(dr As DataRow, folder As String, name As String) As String
        ' Slashes are trimmed from the folder so the URI has exactly one separator on each side of
        ' it.
        Return "ftp://" & dr("FTPServer") & ":" & dr("FTPPort") & "/" & CStr(dr(folder)).Trim("/"c) & "/" & name
    End Function

    <Fact>
    Public Sub ReadFtpDirectoryAndBhfUpdateDownloadThenImportBhfFillsTblMHCP()
        ' The "04" prefix gives the practice number a leading zero, which the lookup at the end
        ' drops.
        Dim xPrac As String = "04" & Unique(5)
        Dim f As RenleFen.Form1 = RenleFen.My.MyProject.Forms.Form1
        ' Two cases: a switch file fetched by Button2 and a BHF update file fetched by the daily
        ' BHF menu item. Each is uploaded, downloaded and then deleted from the server.
        For Each xCase In {New With {.Type = "Switch", .Handler = "Button2_Click", .Body = "UNA:+.? 'UNB+UNOA:1'"},
                           New With {.Type = "BHF", .Handler = "GetDailyBHFUpdateToolStripMenuItem_Click", .Body = xPrac & "|" & xPrac & "|010|Dr|AB|Tester|Tester Dental|Active|Member|1 Main Road|Suburb|Town||0001"}}
            Dim dr As DataRow = FtpRow(xCase.Type)
            Dim xName As String = "RF" & xCase.Type & Unique(8) & ".txt"
            ' The backup folder is created beforehand in case the download handler needs it to
            ' exist.
            Directory.CreateDirectory(dr("BackupFolder"))
            Using wc As New Net.WebClient With {.Credentials = New Net.NetworkCredential(dr("FTPUser").ToString, dr("FTPPassword").ToString)}
                wc.UploadData(FtpUri(dr, "FTPFolder", xName), Text.Encoding.ASCII.GetBytes(xCase.Body))
                Click(f, xCase.Handler)
                ' The handler must save the file under the same name in SaveFolder with the body
                ' unchanged.
                Assert.Equal(xCase.Body, File.ReadAllText(dr("SaveFolder") & xName))
                ' The remote file is deleted so later runs of the download handlers do not fetch
                ' it again.
                Dim del As Net.FtpWebRequest = Net.WebRequest.Create(FtpUri(dr, "FTPFolder", xName))
                del.Credentials = wc.Credentials
                del.Method = Net.WebRequestMethods.Ftp.DeleteFile
                del.GetResponse().Close()
            End Using
            ' Only the switch file is removed locally. The BHF file stays in SaveFolder for the
            ' import below.
            If xCase.Type = "Switch" Then File.Delete(dr("SaveFolder") & xName)
        Next

        Click(f, "ImportBHFFilesToolStripMenuItem_Click")
        ' Found as posting looks a claim's practice up (leading zeros dropped), with its pay status and address.
        Dim xLookup As String = xPrac.TrimStart("0"c)
        ' bdQuickFind returns the matched value and the two requested fields joined by "|". For
        ' example, "0412345" is looked up as "412345" and must give "412345|010|Member".
        Assert.Equal(xLookup & "|010|Member", RenleFen.EDIFunctions.bdQuickFind(ConClaims, "nGrpPracNo", xLookup, "tblMHCP", , , "FK_Values_Dicipline", "tPayStatus"))
        Dim address As DataRow = Table(ConClaims, "Select tPosAd1, tPosCode from lstHCPAddress where nPracNo = @p0", xLookup).Rows(0)
        Assert.Equal({"1 Main Road", "0001"}, {address(0), address(1)})
        Assert.Empty(Dialogs.Messages)
    End Sub

    ''' <summary>
    ''' One file with a new member (N), a surname change with a new child (A), a member missing from the file (C),
    ''' a dependant back after leaving (R) and a spouse leaving the scheme (L).
    ''' </summary>
    <Fact>
    Public Sub ImportMembersAddsChangesResignsAndReinstates()
        ' All earlier Topmed members are removed so the resign step only ever sees this test's
        ' members.
        Sql(ConClaims, "Delete from tblMemDetails where FK_MemberID in (Select id from tblMemScheme where tFund = 'Topmed')")
        Sql(ConClaims, "Delete from tblMemScheme where tFund = 'Topmed'")
        Dim xPolicy As String = "TP" & Unique(6)
        Sql(ConClaims, "Insert into tblSchemeTable (tSchemeCode, tSchemeName, tOption) Values ('TM', 'Topmed test', @p0)", xPolicy)
        ' The policy is unique, so it finds this run's scheme row.
        Dim xScheme As Integer = CInt(Scalar(ConClaims, "Select id from tblSchemeTable where tOption = @p0", xPolicy))
        ' Multiplying by ten leaves room for six consecutive member numbers. For example,
        ' Unique(5) = 12345 gives mZ = 123450, mL = 123451 and so on up to mC = 123455.
        Dim b As Integer = CInt(Unique(5)) * 10
        Dim mL As String = CStr(b + 1), mR As String = CStr(b + 2), mA As String = CStr(b + 3), mN As String = CStr(b + 4), mC As String = CStr(b + 5)
        Dim idA = AddMember(mA, "Topmed", xScheme, "Smith", "John", 0, "Main", "John", "Active", "7001015000081", 1, "Spouse", "Mary", "Active", "7201015000082")
        Dim idC = AddMember(mC, "Topmed", xScheme, "Gone", "Peter", 0, "Main", "Peter", "Active", "6501015000083")
        ' Rita's only row starts as Left, so the file's CURRENT line reinstates her.
        Dim idR = AddMember(mR, "Topmed", xScheme, "Back", "Rita", 0, "Main", "Rita", "Left", "6801015000084")
        Dim idL = AddMember(mL, "Topmed", xScheme, "Leaver", "Lee", 0, "Main", "Lee", "Active", "6901015000085", 1, "Spouse", "Lia", "Active", "7101015000086")
        ' Absent from the file and sorted after its last member.
        Dim mZ As String = CStr(b)
        AddMember(mZ, "Topmed", xScheme, "Last", "Zed", 0, "Main", "Zed", "Active", "6601015000080")

        Dim lines As New List(Of String)
        ' Each array holds member number, dependant number, first name, surname, gender, type
        ' code, status and ID number.
        For Each x As String() In {New String() {mN, "0", "Nora", "New", "F", "H", "CURRENT", "7501015000087"}, New String() {mN, "1", "Ned", "New", "M", "S", "CURRENT", "7601015000088"},
                       New String() {mA, "0", "John", "Smyth", "M", "H", "CURRENT", "7001015000081"}, New String() {mA, "1", "Mary", "Smyth", "F", "S", "CURRENT", "7201015000082"},
                       New String() {mA, "2", "Tom", "Smyth", "M", "D", "CURRENT", "9501015000089"}, New String() {mR, "0", "Rita", "Back", "F", "H", "CURRENT", "6801015000084"},
                       New String() {mL, "0", "Lee", "Leaver", "M", "H", "CURRENT", "6901015000085"}, New String() {mL, "1", "Lia", "Leaver", "F", "S", "LEFT SCHEME", "7101015000086"}}
            ' Each line has 25 comma-separated fields. The policy is in the third field and the
            ' file's status comes from x(6).
            lines.Add(String.Join(",", {"466", "Topmed", xPolicy, "01", x(0), x(1), "Mr", "2024-05-31", x(2), "", x(3), "12-Mar-87", x(2).Substring(0, 1), x(7),
                                        "E", x(4), x(5), "", "2020-01-01", "2020-01-01", x(6), "2024-01-01", "2020-01-01", "", ""}))
        Next
        ' The file ends with an END line.
        lines.Add("END")
        Dim xZip As String = "CON466B_TOPMED_" & Unique(6)
        MakeZip(xZip & ".zip", xZip & ".dat", String.Join(vbCrLf, lines) & vbCrLf)

        ' Button8_Click runs the member import on the zips in the import folder.
        Click(RenleFen.My.MyProject.Forms.Form1, "Button8_Click")

        ' Exactly one message box must appear, the normal completion message.
        Assert.Equal({"Update completed normally"}, Dialogs.Messages.ToArray)
        Dim hdr = Function(m As String) Table(ConClaims, "Select * from tblMemScheme where tMemNumber = @p0 and tFund = 'Topmed' order by id", m)
        Dim dep = Function(m As String) Table(ConClaims, "Select d.* from tblMemDetails d inner join tblMemScheme s on s.id = d.FK_MemberID where s.tMemNumber = @p0 and s.tFund = 'Topmed' order by d.nDepID, d.id", m)
        Assert.Equal("Cur", hdr(mN).Rows(0)("tStatus"))
        Assert.Equal({"Main|New|Active", "Spouse|New|Active"}, dep(mN).Rows.Cast(Of DataRow).Select(Function(r) r("tMemType") & "|" & r("tSurname") & "|" & r("tSchemeStatus")).ToArray)
        Assert.Equal("Smyth", hdr(mA).Rows(0)("tMM_Surname"))
        ' John's two existing rows and the new child Tom all carry the new surname, giving three
        ' Active rows.
        Assert.Equal({"Smyth|Active", "Smyth|Active", "Smyth|Active"}, dep(mA).Rows.Cast(Of DataRow).Select(Function(r) r("tSurname") & "|" & r("tSchemeStatus")).ToArray)
        ' Peter's member, missing from the file, is marked Res on the header and Left on its
        ' dependant.
        Assert.Equal("Res", hdr(mC).Rows(0)("tStatus"))
        Assert.Equal("Left", dep(mC).Rows(0)("tSchemeStatus"))
        Assert.Equal({"Res", "Left"}, {hdr(mZ).Rows(0)("tStatus"), dep(mZ).Rows(0)("tSchemeStatus")})
        ' The returning dependant is set Active and flagged R.
        Assert.Equal({"Active", "R"}, {dep(mR).Rows(0)("tSchemeStatus"), dep(mR).Rows(0)("tFlag1")})
        ' Only the spouse marked LEFT SCHEME becomes Left with flag X; the main member stays
        ' Active with an empty flag.
        Assert.Equal({"Active|", "Left|X"}, dep(mL).Rows.Cast(Of DataRow).Select(Function(r) r("tSchemeStatus") & "|" & r("tFlag1").ToString).ToArray)
        ' All eight member lines of the file are staged in tmpMemberList under this policy; the
        ' END line is not.
        Assert.Equal(8, CInt(Scalar(ConClaims, "Select count(*) from tmpMemberList where Policy = @p0", xPolicy)))
        Dim imp As String = RenleFen.My.MySettings.Default.strRENMEZAImpDir
        ' The zip is moved to the Mem backup folder. Neither it nor the extracted .dat may stay in
        ' the import folder.
        Assert.True(File.Exists(FtpRow("Mem")("BackupFolder") & xZip & ".zip"))
        Assert.False(File.Exists(imp & xZip & ".zip") Or File.Exists(imp & xZip & ".dat"))
        File.Delete(FtpRow("Mem")("BackupFolder") & xZip & ".zip")
    End Sub

    <Fact>
    Public Sub ImportMembersFirstFileOfAFundWithoutMembersEndsNormally()
        ' With no HEALTH4ME members in the database, the resign step has nothing to compare
        ' against.
        Sql(ConClaims, "Delete from tblMemDetails where FK_MemberID in (Select id from tblMemScheme where tFund = 'HEALTH4ME')")
        Sql(ConClaims, "Delete from tblMemScheme where tFund = 'HEALTH4ME'")
        Dim xPolicy As String = "HM" & Unique(6), xMem As String = Unique(7)
        Sql(ConClaims, "Insert into tblSchemeTable (tSchemeCode, tSchemeName, tOption) Values ('HM', 'Health4me test', @p0)", xPolicy)
        Dim xZip As String = "CON466B_HEALTH4ME_" & Unique(6)
        MakeZip(xZip & ".zip", xZip & ".dat", String.Join(",", {"466", "Health4me", xPolicy, "01", xMem, "0", "Ms", "2024-05-31", "Hope", "", "First", "12-Mar-87", "H", "8701015000081",
                                                                 "E", "F", "H", "", "2020-01-01", "2020-01-01", "CURRENT", "2024-01-01", "2020-01-01", "", ""}) & vbCrLf & "END" & vbCrLf)

        Click(RenleFen.My.MyProject.Forms.Form1, "Button8_Click")

        ' An empty fund must still finish with the normal message and no error box.
        Assert.Equal({"Update completed normally"}, Dialogs.Messages.ToArray)
        Assert.True(File.Exists(FtpRow("Mem")("BackupFolder") & xZip & ".zip"))
        Assert.False(File.Exists(RenleFen.My.MySettings.Default.strRENMEZAImpDir & xZip & ".zip"))
        File.Delete(FtpRow("Mem")("BackupFolder") & xZip & ".zip")
    End Sub

    ''' <summary>
    ''' The practice given with a leading zero is found; an unknown member and an unknown practice are each
    ''' mailed under their own reason.
    ''' </summary>
    <Fact>
    Public Sub ImportOrthodonticAuthorisationsWritesOneRowPerTariff()
        ' Unknown numbers here start with "9" for members and "6" for practices, so they cannot
        ' clash with these.
        Dim xMem As String = "8" & Unique(7), xPrac As String = "8" & Unique(5), xAgree As String = "OA" & Unique(6)
        ' Fund is left Nothing and scheme id 1 is used, since the orthodontic import looks members
        ' up by number.
        Dim ids = AddMember(xMem, Nothing, 1, "Brace", "Bea", 0, "Main", "Bea", "Active", "8001015000081")
        ' The practice is stored without a leading zero, while the agreement sends "0" plus the
        ' number.
        Sql(ConClaims, "Insert into tblMHCP (nPracNo, tPracticeName) Values (@p0, 'Ortho Practice')", xPrac)
        Dim agreement = Function(x As String, m As String, p As String, tariffs As String) "<Agreement><Agreement-Number>" & x & "</Agreement-Number><Member-Number>" & m &
            "</Member-Number><Dependant-Number>0</Dependant-Number><Practice>" & p & "</Practice><Partner>1</Partner><Quote-Date>2024-02-01</Quote-Date><Tariff-Details>" & tariffs & "</Tariff-Details></Agreement>"
        Dim xBadPrac As String = "6" & Unique(6), xBadMem As String = "9" & Unique(7)
        ' The good agreement carries two tariff details, and each must become its own row.
        Dim xml As String = "<Orthodontics>" & agreement(xAgree, xMem, "0" & xPrac, "<Tariff-Detail><Tariff>8840</Tariff><Accept-Full>12000</Accept-Full><Accept-Initial>2000</Accept-Initial><Accept-Monthly>500</Accept-Monthly></Tariff-Detail>" &
            "<Tariff-Detail><Tariff>8841</Tariff><Accept-Full>900</Accept-Full><Accept-Initial>900</Accept-Initial><Accept-Monthly>0</Accept-Monthly></Tariff-Detail>")
        ' The first extra agreement has an unknown member with a known practice, the second a
        ' known member with an unknown practice.
        For Each x As String() In {New String() {xBadMem, xPrac}, New String() {xMem, xBadPrac}}
            xml &= agreement(xAgree & "X", x(0), x(1), "<Tariff-Detail><Tariff>8840</Tariff><Accept-Full>1</Accept-Full><Accept-Initial>1</Accept-Initial><Accept-Monthly>0</Accept-Monthly></Tariff-Detail>")
        Next
        xml &= "</Orthodontics>"
        Dim xName As String = "ORTHO" & Unique(6)
        MakeZip(xName & ".zip", xName & ".xml", xml)
        ' A session in which Import Members has not run.
        RenleFen.RENMEZAImports.dsLogon.Tables.Clear()
        ' A zip that cannot be read is shown and left in place; the other file is still imported.
        Dim xBad As String = RenleFen.My.MySettings.Default.strRENMEZAImpDir & "ORTHO" & Unique(6) & ".zip"
        ' A file with a .zip name that is not a zip.
        File.WriteAllText(xBad, "not a zip")

        ' Button9_Click imports orthodontic zips from the import folder.
        Click(RenleFen.My.MyProject.Forms.Form1, "Button9_Click")

        Assert.True(File.Exists(xBad))
        File.Delete(xBad)
        ' The unreadable zip gives the only message box.
        Assert.Equal({"Cannot read that as a ZipFile"}, Dialogs.Messages)
        Dim rows As DataTable = Table(ConClaims, "Select * from tblMemOrthodontics where tAuth = @p0 order by tTariff", xAgree)
        Assert.Equal({"8840", "8841"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("tTariff"))).ToArray)
        ' The 8840 tariff gets 20 payments, which matches (12000 − 2000) / 500. The 8841 tariff,
        ' with a monthly amount of 0, gets 0.
        Assert.Equal({ids(0), ids(1), 20, 0}, {CInt(rows.Rows(0)("FK_MemberID")), CInt(rows.Rows(0)("FK_DependantID")), CInt(rows.Rows(0)("nNoPayments")), CInt(rows.Rows(1)("nNoPayments"))})
        ' The mails are files written under /tmp/renlefen/mail. Exactly one must name the bad
        ' practice, and that same mail must also name the bad member.
        Dim mail As String = Assert.Single(Directory.GetFiles("/tmp/renlefen/mail", "*", SearchOption.AllDirectories).Select(Function(m) File.ReadAllText(m)).Where(Function(m) m.Contains("Practice " & xBadPrac & " is invalid")))
        Assert.Contains("(Member dependant  " & xBadMem & " is invalid)", mail)
        Assert.Contains("edi.support@mail.example", mail)
        ' Amounts are stored as given, with no scaling.
        Assert.Equal(12000D, CDec(rows.Rows(0)("nAccFull")))
        ' The imported zip is moved to the backup folder, and the extracted XML is not left in the
        ' import folder.
        Assert.True(File.Exists(RenleFen.My.MySettings.Default.strRENMEZABackupDir & xName & ".zip"))
        Assert.False(File.Exists(RenleFen.My.MySettings.Default.strRENMEZAImpDir & xName & ".xml"))
    End Sub

    ''' <summary>Two secondary procedure codes and two benefit ranges: each is stored once, nothing asked.</summary>
    <Fact>
    Public Sub ImportPreAuthorisationsWritesAuthoritySupplierAndBenefitRows()
        Dim xMem As String = "7" & Unique(7), xAuth As String = "PA" & Unique(6), xAuth2 As String = "PB" & Unique(6)
        Dim ids = AddMember(xMem, Nothing, 1, "Auth", "Ann", 0, "Main", "Ann", "Active", "8101015000081")
        ' The first authorisation has two suppliers, three ICD codes, three procedures and two
        ' benefit ranges. The second has none of these.
        Dim xml As String = "<Authorisations><Authorisation><Auth-Number>" & xAuth & "</Auth-Number><Member-Number>" & xMem & "</Member-Number>" &
            "<Dependent-Number>0</Dependent-Number><Type>Dental</Type><Status>Approved</Status><Start-Date>2024-03-01</Start-Date><End-Date>2024-09-30</End-Date>" &
            "<Suppliers-Details><Supplier><Practice>0123456</Practice><Partner>1</Partner><Role>A</Role></Supplier><Supplier><Practice>0654321</Practice><Partner>2</Partner><Role>R</Role></Supplier></Suppliers-Details>" &
            "<Diagnoses><ICD-Code Type=""P"">K02.1</ICD-Code><ICD-Code Type=""S"">K03.2</ICD-Code><ICD-Code Type=""S"">K04.0</ICD-Code></Diagnoses>" &
            "<Procedures><Type>P</Type><CPT-Code>8101</CPT-Code></Procedures><Procedures><Type>S</Type><CPT-Code>8102</CPT-Code></Procedures><Procedures><Type>S</Type><CPT-Code>8103</CPT-Code></Procedures>" &
            "<Benefit-Details><Benefit><Tariff-From>8101</Tariff-From><Tariff-To>8199</Tariff-To></Benefit><Benefit><Tariff-From>8301</Tariff-From><Tariff-To>8399</Tariff-To></Benefit></Benefit-Details>" &
            "</Authorisation><Authorisation><Auth-Number>" & xAuth2 & "</Auth-Number><Member-Number>" & xMem & "</Member-Number>" &
            "<Dependent-Number>0</Dependent-Number><Type>Dental</Type><Status>Approved</Status><Start-Date>2024-03-01</Start-Date><End-Date>2024-09-30</End-Date>" &
            "</Authorisation></Authorisations>"
        Dim xName As String = "Auth" & Unique(7)
        ' The zip bytes are kept to compare with the backup copy later.
        Dim xZip As Byte() = File.ReadAllBytes(MakeZip(xName & ".zip", xName & ".xml", xml))
        ' A file of that name was imported before.
        File.WriteAllText(RenleFen.My.MySettings.Default.strRENMEZABackupDir & xName & ".zip", "earlier file")
        ' A zip that cannot be read is shown and left in place; the other file is still imported.
        Dim xBad As String = RenleFen.My.MySettings.Default.strRENMEZAImpDir & "Auth" & Unique(7) & ".zip"
        File.WriteAllText(xBad, "not a zip")

        ' Button13_Click imports pre-authorisation zips.
        Click(RenleFen.My.MyProject.Forms.Form1, "Button13_Click")

        Assert.True(File.Exists(xBad))
        File.Delete(xBad)
        Assert.Equal({"Cannot read that as a ZipFile"}, Dialogs.Messages)
        Dim auth As DataRow = Table(ConClaims, "Select * from tblAuthority where tAuthNo = @p0", xAuth).Rows(0)
        Assert.Equal({ids(0), ids(1)}, {CInt(auth("FK_MemberID")), CInt(auth("FK_DependantID"))})
        ' The type P code is primary, the first S is secondary and the second S is other, for both
        ' ICD and CPT codes.
        Assert.Equal({"0123456", "0654321", "K02.1", "K03.2", "K04.0", "8101", "8102", "8103", "Approved"},
                     {auth("tPracPrimary"), auth("tPracSecondary"), auth("tICDPrimary"), auth("tICDSecondary"), auth("tICDOther"), auth("tCPTPrimary"), auth("tCPTSecondary"), auth("tCPTOther"), auth("tStatus")})
        Dim add As DataTable = Table(ConClaims, "Select * from tblAuthAdd where FK_AuthorityID = @p0 order by id", auth("id"))
        ' Supplier rows come before benefit rows when ordered by id. Benefit rows store 0 for
        ' practice and role and keep Tariff-From.
        Assert.Equal({"Sup|0123456|A|", "Sup|0654321|R|", "Ben|0|0|8101", "Ben|0|0|8301"},
                     add.Rows.Cast(Of DataRow).Select(Function(r) r("tType") & "|" & r("tPracNo") & "|" & r("tRole") & "|" & If(r("tType") = "Ben", r("tTariffFrom"), "")).ToArray)
        ' The second authorisation has no suppliers or benefits of its own.
        Assert.Equal(0, CInt(Scalar(ConClaims, "Select Count(*) from tblAuthAdd where FK_AuthorityID in (Select id from tblAuthority where tAuthNo = @p0)", xAuth2)))
        ' The earlier backup file of the same name is replaced by the new zip.
        Assert.Equal(xZip, File.ReadAllBytes(RenleFen.My.MySettings.Default.strRENMEZABackupDir & xName & ".zip"))
        Assert.False(File.Exists(RenleFen.My.MySettings.Default.strRENMEZAImpDir & xName & ".zip"))
    End Sub

    Private Shared Function OpenChild(Of T As Form)(settings As RenleFen.frmManageSettings, handler As String) As T
        Click(settings, handler)
        ' Last gives the newest child, since earlier children of the same type may still be open.
        Return settings.MdiChildren.OfType(Of T).Last
    End Function

    <Fact>
    Public Sub SendTestEmailMailsTheLocalSmtpServerWithTheMailTypeShown()
        Dim settings As New RenleFen.frmManageSettings
        ' The settings form must be shown for its menu items and MDI children to work.
        settings.Show()
        Dim xTo As String = "test" & Unique(8) & "@renlefen.example"
        Dim shown As String = Nothing
        ' The handler fills in the test-mail dialog and presses OK. The cast fails if a different
        ' program form is shown modally.
        Dialogs.OnModal = Sub(frm)
                              Dim dia As RenleFen.diaTestEmail = frm
                              shown = dia.ComboBox1.Text
                              dia.TextBox1.Text = xTo
                              dia.RichTextBox1.Text = "Body of " & xTo
                              dia.OK_Button.PerformClick()
                          End Sub
        settings.SendTestEmailToolStripMenuItem.PerformClick()
        Assert.Empty(Dialogs.Messages)
        ' The dialog opens with the ServerMail mail type selected.
        Assert.Equal("ServerMail", shown)
        ' Single requires exactly one mail file containing this unique address.
        Dim mail As String = File.ReadAllText(Assert.Single(Directory.GetFiles("/tmp/renlefen/mail", "*", SearchOption.AllDirectories).Where(Function(p) File.ReadAllText(p).Contains(xTo))))
        Assert.Contains("Subject: Test Email", mail)
        Assert.Contains("Body of " & xTo, mail)
        settings.Close()
    End Sub

    <Fact>
    Public Sub UserCreatedInFrmUserNew_ChangingOnlyThePasswordKeepsTheRole()
        Dim settings As New RenleFen.frmManageSettings
        settings.Show()
        Dim xUser As String = "u" & Unique(8)
        ' Reads the row again on each call, so every check sees the current stored values.
        Dim user = Function() Table(ConSTR, "Select Pwd, Role, NewPwd from Users where name = @p0", xUser).Rows(0)
        settings.CreateUserLoginPasswordToolStripMenuItem.PerformClick()
        Dim create = settings.MdiChildren.OfType(Of RenleFen.frmUserNew).Last
        create.ComboBox1.Text = xUser
        create.TextBox1.Text = "first"
        create.NumericUpDown1.Value = 50
        create.Button1.PerformClick()
        ' The password is stored as its SHA1 hash, and the role is stored as the text "50".
        Assert.Equal({iToothSharedCode.HashSHA1("first"), "50"}, {user()(0), user()(1)})
        ' A new user is flagged to set a new password.
        Assert.True(CBool(user()(2)))

        settings.ChangeUserDetailsToolStripMenuItem.PerformClick()
        Dim edit = settings.MdiChildren.OfType(Of RenleFen.frmUserNew).Last
        ' Choosing the existing user loads its stored role into the numeric box.
        edit.ComboBox1.SelectedIndex = edit.ComboBox1.FindStringExact(xUser)
        Assert.Equal(50D, edit.NumericUpDown1.Value)
        edit.TextBox1.Text = "second"
        edit.Button1.PerformClick()
        ' Saving with only a new password keeps role 50.
        Assert.Equal({iToothSharedCode.HashSHA1("second"), "50"}, {user()(0), user()(1)})
        ' One message per save.
        Assert.Equal(2, Dialogs.Messages.Count)
        settings.Close()
    End Sub

    ''' <summary>Types values into the grid's new (*) row, cell by cell as a user clicking each cell does, and leaves the last cell.</summary>
    Private Shared Sub TypeNewRow(grid As DataGridView, columns() As String, values() As String)
        ' The last row is the grid's new-row placeholder.
        Dim row As Integer = grid.Rows.Count - 1
        For i = 0 To columns.Length - 1
            TypeCell(grid(columns(i), row), values(i))
        Next
        ' Commits the last typed cell, which TypeCell leaves open.
        grid.EndEdit()
    End Sub

    ''' <summary>Types text into a cell as a user clicking it does; the edit stays open.</summary>
    Private Shared Sub TypeCell(cell As DataGridViewCell, text As String)
        cell.DataGridView.CurrentCell = cell
        ' BeginEdit(True) selects the cell's text, so the assigned text replaces it as typing
        ' would.
        cell.DataGridView.BeginEdit(True)
        cell.DataGridView.EditingControl.Text = text
    End Sub

    <Fact>
    Public Sub ErrorInfoSplitDateMailTypesAndSwitchesAreSaved()
        Dim settings As New RenleFen.frmManageSettings
        settings.Show()
        Dim xCode As String = "T" & Unique(5)
        settings.AdditionalErrorCodeInfoToolStripMenuItem.PerformClick()
        Dim errInfo = settings.MdiChildren.OfType(Of RenleFen.frmErrAddInfo).Last
        ' The grid shows every stored row plus the new-row placeholder.
        Assert.Equal(CInt(Scalar(ConClaims, "Select count(*) from tblErrCodeAdditional")) + 1, errInfo.DataGridView1.Rows.Count)
        TypeNewRow(errInfo.DataGridView1, {"TErrCodeDataGridViewTextBoxColumn", "TErrDescDataGridViewTextBoxColumn"}, {xCode, "Added by test"})
        ' Moving to the first row makes the grid leave the typed row. DoEvents lets the resulting
        ' validation and save events run before the check.
        errInfo.DataGridView1.CurrentCell = errInfo.DataGridView1(1, 0)
        Application.DoEvents()
        Assert.Equal("Added by test", Scalar(ConClaims, "Select tErrDesc from tblErrCodeAdditional where tErrCode = @p0", xCode))

        Dim xMail As String = "Mail" & Unique(6), xSwitch As String = "SW" & Unique(6)
        ' The row count before saving, so the check can require exactly one added row.
        Dim nMail As Integer = CInt(Scalar(ConSTR, "Select count(*) from tblEmailSettings"))
        settings.SetupMailTypesToolStripMenuItem.PerformClick()
        Dim mail = settings.MdiChildren.OfType(Of RenleFen.frmEmail).Last
        TypeNewRow(mail.DataGridView1, {"txtMailType", "txtSMTPServer"}, {xMail, "127.0.0.1"})
        ' Button1 saves the mail-type grid.
        mail.Button1.PerformClick()
        Assert.Equal("127.0.0.1", Scalar(ConSTR, "Select txtSMTPServer from tblEmailSettings where txtMailType = @p0", xMail))
        Assert.Equal(nMail + 1, CInt(Scalar(ConSTR, "Select count(*) from tblEmailSettings")))
        settings.SwitchRegistrationsToolStripMenuItem.PerformClick()
        Dim sw = settings.MdiChildren.OfType(Of RenleFen.frmSwitchManager).Last
        TypeNewRow(sw.DataGridView1, {"tSwitchID", "tSwitchName", "tMailTo", "fMailFormat", "txtAttachmentFormat"}, {xSwitch, "Norm", "Norm", "Norm", "Norm"})
        sw.Button1.PerformClick()
        Assert.Equal("Norm", Scalar(ConSTR, "Select tSwitchName from tblSwitchInfo where tSwitchID = @p0", xSwitch))
        ' Each grid save reports "Changes saved".
        Assert.Equal({"Changes saved", "Changes saved"}, Dialogs.Messages)

        Dim split = OpenChild(Of RenleFen.frmSplit)(settings, "SplitClaimsToolStripMenuItem_Click")
        ' Button1 clears any stored split date, so the table starts empty.
        Click(split, "Button1_Click")
        Assert.Equal(0, CInt(Scalar(ConSTR, "Select count(*) from tblSplitClaim")))
        split = OpenChild(Of RenleFen.frmSplit)(settings, "SplitClaimsToolStripMenuItem_Click")
        ' With no split date stored, the save button is enabled.
        Assert.True(split.Button2.Enabled)
        split.DateTimePicker1.Value = #6/15/2024#
        Click(split, "Button2_Click")
        Assert.Equal(#6/15/2024#, CDate(Scalar(ConSTR, "Select dteSplitClaim from tblSplitClaim")))
        split = OpenChild(Of RenleFen.frmSplit)(settings, "SplitClaimsToolStripMenuItem_Click")
        ' Once a date is stored, a fresh split form disables saving another one.
        Assert.False(split.Button2.Enabled)
        Click(split, "Button1_Click")
        Assert.Equal(0, CInt(Scalar(ConSTR, "Select count(*) from tblSplitClaim")))
        ' Three split-related messages: one for each clear and one for the save.
        Assert.Equal(3, Dialogs.Messages.Where(Function(m) m.StartsWith("Split date") Or m.StartsWith("The system has been updated")).Count)
        settings.Close()
    End Sub

    ''' <summary>
    ''' A code already listed and a switch without a mail address are refused with the database's
    ''' message, the program goes on, and the corrected rows are stored once.
    ''' </summary>
    <Fact>
    Public Sub SettingsGridsRefuseADuplicateCodeAndAnEmptyMailAddressWithAMessage()
        Dim settings As New RenleFen.frmManageSettings
        settings.Show()
        Dialogs.Reset()
        settings.AdditionalErrorCodeInfoToolStripMenuItem.PerformClick()
        Dim grid = settings.MdiChildren.OfType(Of RenleFen.frmErrAddInfo).Last.DataGridView1
        ' Code 526 is expected to exist already, so the database refuses this row and one message
        ' appears.
        TypeNewRow(grid, {"TErrCodeDataGridViewTextBoxColumn", "TErrDescDataGridViewTextBoxColumn"}, {"526", "Typed twice"})
        grid.CurrentCell = grid(1, 0)
        Application.DoEvents()
        Assert.Single(Dialogs.Messages)
        Dim xCode As String = "T" & Unique(5)
        ' The typed row is found by its description, because its position in the grid is not
        ' fixed.
        Dim typed = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) "Typed twice".Equals(r.Cells("TErrDescDataGridViewTextBoxColumn").Value))
        TypeCell(typed.Cells("TErrCodeDataGridViewTextBoxColumn"), xCode)
        grid.EndEdit()
        grid.CurrentCell = grid(1, 0)
        Application.DoEvents()
        ' Code 526 is still stored once, and the corrected code is stored once.
        Assert.Equal({1, 1}, {CInt(Scalar(ConClaims, "Select count(*) from tblErrCodeAdditional where tErrCode = '526'")),
                              CInt(Scalar(ConClaims, "Select count(*) from tblErrCodeAdditional where tErrCode = @p0", xCode))})

        Dim xSwitch As String = "SW" & Unique(6)
        settings.SwitchRegistrationsToolStripMenuItem.PerformClick()
        Dim sw = settings.MdiChildren.OfType(Of RenleFen.frmSwitchManager).Last
        ' tMailTo is left empty, and the database refuses the row.
        TypeNewRow(sw.DataGridView1, {"tSwitchID", "tSwitchName", "fMailFormat", "txtAttachmentFormat"}, {xSwitch, "No mail", "Norm", "Norm"})
        sw.Button1.PerformClick()
        Assert.Equal(2, Dialogs.Messages.Count)
        ' The second message is the database's refusal, not the success text.
        Assert.NotEqual("Changes saved", Dialogs.Messages.Last)
        ' Filling in the mail address on the same row lets the next save succeed.
        TypeCell(sw.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) xSwitch.Equals(r.Cells("tSwitchID").Value)).Cells("tMailTo"), "nomail@switch.example")
        sw.DataGridView1.EndEdit()
        sw.Button1.PerformClick()
        Assert.Equal("Changes saved", Dialogs.Messages.Last)
        ' The refused save did not store a row, so the switch exists exactly once.
        Assert.Equal(1, CInt(Scalar(ConSTR, "Select count(*) from tblSwitchInfo where tSwitchID = @p0", xSwitch)))
        settings.Close()
    End Sub

    <Fact>
    Public Sub ReportingAndAboutOpenFromTheMenu()
        Dim f As RenleFen.Form1 = RenleFen.My.MyProject.Forms.Form1
        ' Both handlers open their forms modelessly and return.
        Click(f, "ReportingToolStripMenuItem_Click")
        Click(f, "AboutToolStripMenuItem_Click")
        Dim shown = Application.OpenForms.Cast(Of Form).ToList
        Assert.Contains(shown, Function(x) TypeOf x Is ITooth_Reports.frmReportSelector)
        Assert.Contains(shown, Function(x) TypeOf x Is RenleFen.MyAbout AndAlso x.Visible)
        ' Both forms are closed so they do not stay open into other tests.
        For Each x In shown.Where(Function(s) TypeOf s Is ITooth_Reports.frmReportSelector Or TypeOf s Is RenleFen.MyAbout)
            x.Close()
        Next
    End Sub
End Class
