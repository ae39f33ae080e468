''' <summary>
''' A sample EDIFACT claim file laid out as ReadEDIFACT reads it (segments end with ', elements +,
''' components :), and the claims-database rows its clean claims need. Keys (member, practices,
''' scheme) are derived from the batch text, so a unique batch gives unique keys.
''' Claims (one UNH message each, member dependant 01 born 1980-01-31, service date 10 days ago):
''' 1: practice Practice(batch), lines 8101 (450.00) and 8102 (300.00);
''' 2: practice Practice(batch), line 8101 (200.00) and two lab lines 8099 (50.00, 70.00);
''' 3: practice ErrPractice(batch), registered as a practice but not as a group practice, so the
'''    header check gives 952; line 8101 (100.00) and line 9999 (no tariff, 906).
''' Amounts are in cents as in the files (45000 = 450.00); lab amounts go into the lab total.
''' </summary>
Public Module EdiSample
    Public Const DependantNo As String = "01"
    Public ReadOnly BirthDate As New Date(1980, 1, 31)

    Private Function Hash(text As String, salt As String) As Long
        Dim h As Long = 2166136261
        For Each c As Char In salt & text
            h = ((h Xor AscW(c)) * 16777619) Mod 4294967296L
        Next
        Return h
    End Function

    Public Function MemberNo(batch As String) As String
        Return CStr(100000000 + Hash(batch, "mem") Mod 800000000)
    End Function

    Public Function Practice(batch As String) As String
        Return CStr(1000000 + Hash(batch, "prac") Mod 4000000)
    End Function

    Public Function ErrPractice(batch As String) As String
        Return CStr(5000000 + Hash(batch, "err") Mod 4000000)
    End Function

    Public Function SchemeCode(batch As String) As String
        Return CStr(10000 + Hash(batch, "sch") Mod 89999)
    End Function

    Public Function FileName(batch As String) As String
        Return "EDI_" & batch & ".txt"
    End Function

    Public Function ServiceDate() As Date
        Return Date.Today.AddDays(-10)
    End Function

    ''' <summary>Writes FileName(batch) into folder (ending in "/") for sender; returns the file name.</summary>
    Public Function Write(folder As String, sender As String, batch As String) As String
        Dim d As String = ServiceDate.ToString("yyyyMMdd")
        Dim seg As New List(Of String)
        seg.Add("UNB+UNOA:1+" & sender & "+RENLEFEN+" & Date.Today.ToString("yyMMdd") & ":1200+" & batch)
        Dim claims = {
            New With {.Prac = Practice(batch), .Lines = {"8101:45000", "8102:30000"}, .Total = 75000},
            New With {.Prac = Practice(batch), .Lines = {"8101:20000", "8099:5000", "8099:7000"}, .Total = 20000},
            New With {.Prac = ErrPractice(batch), .Lines = {"8101:10000", "9999:5000"}, .Total = 15000}}
        For n = 1 To claims.Length
            Dim first = seg.Count
            Dim c = claims(n - 1)
            seg.Add("UNH+" & n & "+MEDCLM:0:912:ZA")
            seg.Add("BGM+" & n & "+CLM+380:" & d & ":102+9+BAT:" & batch)
            seg.Add("DCR+Y+CLM:" & n)
            seg.Add("DTM+194:" & d & ":102")
            seg.Add("NAD+MEM+" & MemberNo(batch))
            seg.Add("NAD+MP+" & SchemeCode(batch))
            seg.Add("NAD+SUP+" & c.Prac)
            seg.Add("NAD+MN+++SAMPLE")
            seg.Add("NAD+MIN+++J")
            seg.Add("RFF+ACC:ACC" & n)
            For l = 1 To c.Lines.Length
                Dim p = c.Lines(l - 1).Split(":"c)
                seg.Add("DTM+194:" & d & ":102")
                seg.Add("RFF+DEP:" & DependantNo & "+285:" & BirthDate.ToString("yyyyMMdd") & ":102")
                seg.Add("RFF+PTN:JOHN")
                seg.Add("RFF+TTH:1" & l)
                seg.Add("LIN+1+" & l & "++TAR:" & p(0) & "+++AMT:" & p(1) & If(p(0) = "8099", "+LB" & l & ":LAB", "+0:FEE"))
            Next
            seg.Add("UNS+S")
            seg.Add("CNT+25:" & c.Total)
            seg.Add("UNT+" & (seg.Count - first + 1) & "+" & n)
        Next
        seg.Add("UNZ+" & claims.Length & "+" & batch)
        File.WriteAllText(folder & FileName(batch), String.Join("'", seg) & "'")
        Return FileName(batch)
    End Function

    ''' <summary>
    ''' Adds to the claims database the scheme (valid to 2099), the current member with dependant 01, the
    ''' group practice Practice(batch) (discipline 54), the practice ErrPractice(batch) without a group
    ''' number, and tariffs 8101, 8102, 8099 for discipline 54 where missing.
    ''' </summary>
    Public Sub Seed(batch As String)
        Sql(ConClaims, "Insert into tblSchemeTable (tSchemeCode, tSchemeName, dDateFrom, dDateTo) Values (@p0, @p1, @p2, @p3)",
            SchemeCode(batch), "Sample " & batch, New Date(2000, 1, 1), New Date(2099, 12, 31))
        Dim schemeId = Scalar(ConClaims, "Select Max(id) from tblSchemeTable where tSchemeCode = @p0", SchemeCode(batch))
        Sql(ConClaims, "Insert into tblMemScheme (FK_SchemeID, tMemNumber, tMM_Surname, tMM_Name, tMM_Initials, tStatus) Values (@p0, @p1, 'SAMPLE', 'JOHN', 'J', 'Cur')",
            schemeId, MemberNo(batch))
        Dim memberId = Scalar(ConClaims, "Select Max(id) from tblMemScheme where tMemNumber = @p0", MemberNo(batch))
        Sql(ConClaims, "Insert into tblMemDetails (FK_MemberID, nDepID, tSurname, tNames, tInitials, dDOB, tSchemeStatus) Values (@p0, 1, 'SAMPLE', 'JOHN', 'J', @p1, 'Active')",
            memberId, BirthDate)
        Sql(ConClaims, "Insert into tblMHCP (nPracNo, nGrpPracNo, FK_Values_Dicipline, tSurname, tPracticeName, tStatus) Values (@p0, @p0, '54', 'DENTIST', 'Sample Practice', 'Active')",
            Practice(batch))
        Sql(ConClaims, "Insert into tblMHCP (nPracNo, FK_Values_Dicipline, tSurname, tPracticeName, tStatus) Values (@p0, '54', 'OTHER', 'Sample Other', 'Active')",
            ErrPractice(batch))
        For Each t In {"8101:400", "8102:250", "8099:0"}
            Dim p = t.Split(":"c)
            If CInt(Scalar(ConClaims, "Select Count(*) from tblTariff where tTariffCode = @p0", p(0))) = 0 Then
                Sql(ConClaims, "Insert into tblTariff (tTariffCode, tDescription, FK_Values_Dicipline, tNetworkStatus, dStartDate, nAmount) Values (@p0, @p1, 54, '', @p2, @p3)",
                    p(0), "Sample tariff " & p(0), New Date(2000, 1, 1), CDec(p(1)))
            End If
        Next
    End Sub
End Module
