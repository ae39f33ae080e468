' Stand-in for the maker's iToothSharedCode library, written from the program's calls: login principal,
' user log, password hash (tables Users and tblUserLog of conSTR), tariff pricing (tblTariff, tblNetworkPractice
' of conClaims) and mail (tblEmailSettings, System.Net.Mail).
Imports System.Security.Principal

Namespace iToothSharedCode

    Public Class iTooth_Identity
        Implements IIdentity
        Private mName As String
        Private mAuthenticated As Boolean
        ''' <summary>The user's role number from Users.Role, as text.</summary>
        Public Role As String

        Public Sub New(ByVal xName As String, ByVal bAuthenticated As Boolean, ByVal xRole As String)
            mName = xName
            mAuthenticated = bAuthenticated
            Role = xRole
        End Sub
        Public ReadOnly Property AuthenticationType As String Implements IIdentity.AuthenticationType
            Get
                Return "RenleFen Users"
            End Get
        End Property
        Public ReadOnly Property IsAuthenticated As Boolean Implements IIdentity.IsAuthenticated
            Get
                Return mAuthenticated
            End Get
        End Property
        Public ReadOnly Property Name As String Implements IIdentity.Name
            Get
                Return mName
            End Get
        End Property
    End Class

    ''' <summary>Authenticated only when Users holds the name with HashSHA1 of the password.</summary>
    Public Class iTooth_Principal
        Implements IPrincipal
        Private mIdentity As iTooth_Identity

        Public Sub New(ByVal xConn As String, ByVal xUser As String, ByVal xPwd As String)
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("Select name, Role from Users where name = @Name and Pwd = @Pwd", xConn)
            da.SelectCommand.Parameters.AddWithValue("@Name", xUser)
            da.SelectCommand.Parameters.AddWithValue("@Pwd", HashSHA1(xPwd))
            da.Fill(ds, "User")
            If ds.Tables("User").Rows.Count > 0 Then
                mIdentity = New iTooth_Identity(ds.Tables("User").Rows(0)("name").ToString, True, ds.Tables("User").Rows(0)("Role").ToString)
            Else
                mIdentity = New iTooth_Identity("", False, "")
            End If
        End Sub
        Public ReadOnly Property Identity As IIdentity Implements IPrincipal.Identity
            Get
                Return mIdentity
            End Get
        End Property
        Public Function IsInRole(ByVal xRole As String) As Boolean Implements IPrincipal.IsInRole
            Return mIdentity.IsAuthenticated AndAlso mIdentity.Role = xRole
        End Function
    End Class

    Public Module Security
        Public Sub LogUserAction(ByVal xConn As String, ByVal xApp As String, ByVal xUser As String, ByVal xAction As String)
            Using cn As New SqlConnection(xConn)
                Dim cmd As New SqlCommand("Insert into tblUserLog (tApplication, tUserName, tAction, dLogDate) Values (@App, @User, @Action, @LogDate)", cn)
                cmd.Parameters.AddWithValue("@App", xApp)
                cmd.Parameters.AddWithValue("@User", If(xUser, ""))
                cmd.Parameters.AddWithValue("@Action", xAction)
                cmd.Parameters.AddWithValue("@LogDate", Now)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Users.NewPwd: True while the user must still set a new password.</summary>
        Public Function IsNewUser(ByVal xConn As String, ByVal xUser As String) As Boolean
            Using cn As New SqlConnection(xConn)
                Dim cmd As New SqlCommand("Select NewPwd from Users where name = @Name", cn)
                cmd.Parameters.AddWithValue("@Name", If(xUser, ""))
                cn.Open()
                Dim x As Object = cmd.ExecuteScalar()
                If x Is Nothing OrElse IsDBNull(x) Then Return False
                Return CBool(x)
            End Using
        End Function

        ''' <summary>Upper-case hex SHA1 of the UTF-8 bytes of xText.</summary>
        Public Function HashSHA1(ByVal xText As String) As String
            Using sha As Global.System.Security.Cryptography.SHA1 = Global.System.Security.Cryptography.SHA1.Create()
                Return BitConverter.ToString(sha.ComputeHash(Text.Encoding.UTF8.GetBytes(xText))).Replace("-", "")
            End Using
        End Function
    End Module

    Public Class TariffCalcs
        ''' <summary>
        ''' The practice's network status for the scheme (given by id or by tSchemeCode) on the service
        ''' date, or "" when it is in no network then.
        ''' </summary>
        Public Shared Function CheckNetworkPractice(ByVal xConn As String, ByVal xPracNo As String, ByVal xServDate As Date, ByVal xScheme As String) As String
            Dim strSQL As String = "Select n.tNetworkStatus from tblNetworkPractice n inner join tblSchemeTable s on n.FK_SchemeID = s.id " & _
                                   "where n.nPracNo = @PracNo and (Convert(varchar(20), s.id) = @Scheme or s.tSchemeCode = @Scheme) " & _
                                   "and n.dStartDate <= @ServDate and (n.dEndDate is null or n.dEndDate >= @ServDate)"
            Using cn As New SqlConnection(xConn)
                Dim cmd As New SqlCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@PracNo", xPracNo)
                cmd.Parameters.AddWithValue("@Scheme", xScheme)
                cmd.Parameters.AddWithValue("@ServDate", xServDate)
                cn.Open()
                Dim x As Object = cmd.ExecuteScalar()
                If x Is Nothing OrElse IsDBNull(x) Then Return ""
                Return x.ToString
            End Using
        End Function

        ''' <summary>
        ''' Benefit for a line: the tariff amount for the code, discipline and service date (the row for the
        ''' network status before the standard row, tNetworkStatus ''), times the units, at most the amount
        ''' claimed; 0 when the code has no tariff then.
        ''' </summary>
        Public Shared Function CalcTariffAmt(ByVal xConn As String, ByVal xTariff As String, ByVal xServDate As Date, ByVal xDiscipline As Integer, ByVal xLineAmt As Decimal, ByVal xUnits As Decimal, ByVal xNetworkStatus As String, Optional ByVal bRePrice As Boolean = False) As Decimal
            Dim strSQL As String = "Select Top 1 nAmount from tblTariff where tTariffCode = @Tariff and FK_Values_Dicipline = @Dicipline " & _
                                   "and dStartDate <= @ServDate and (dEndDate is null or dEndDate >= @ServDate) " & _
                                   "and (tNetworkStatus = @Status or tNetworkStatus = '') order by tNetworkStatus desc"
            Using cn As New SqlConnection(xConn)
                Dim cmd As New SqlCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@Tariff", xTariff)
                cmd.Parameters.AddWithValue("@Dicipline", xDiscipline)
                cmd.Parameters.AddWithValue("@ServDate", xServDate)
                cmd.Parameters.AddWithValue("@Status", If(xNetworkStatus, ""))
                cn.Open()
                Dim x As Object = cmd.ExecuteScalar()
                If x Is Nothing OrElse IsDBNull(x) Then Return 0
                Return Math.Min(Math.Round(CDec(x) * xUnits, 2), xLineAmt)
            End Using
        End Function
    End Class

    Public Class Mailer
        ''' <summary>
        ''' The tblEmailSettings row of the mail type: SMTP server, POP3 server, user, password, SSL state,
        ''' default credentials, from, to and copy address, in that order; empty when there is no row.
        ''' </summary>
        Public Shared Function GetMailParameters(ByVal xType As String, ByVal xConn As String) As ArrayList
            Dim result As New ArrayList
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("Select * from tblEmailSettings where txtMailType = @MailType", xConn)
            da.SelectCommand.Parameters.AddWithValue("@MailType", If(xType, ""))
            da.Fill(ds, "MailInfo")
            If ds.Tables("MailInfo").Rows.Count > 0 Then
                Dim dr As DataRow = ds.Tables("MailInfo").Rows(0)
                For Each xCol As String In {"txtSMTPServer", "txtPop3Server", "txtUser", "txtPwd", "txtSSLState", "txtDefaultCredentials", "txtFromAddress", "txtToAddress", "txtCopyAddress"}
                    result.Add(dr(xCol).ToString)
                Next
            End If
            Return result
        End Function

        ''' <summary>
        ''' Sends through SmtpClient(xSMTP) as the program's own SendAuthMail does (the port comes from the
        ''' configuration's mailSettings). Address and attachment lists are separated by ";". Failures throw.
        ''' </summary>
        Public Shared Sub SendAuthMail(ByVal xSMTP As String, ByVal xUser As String, ByVal xPwd As String, ByVal xTo As String, ByVal xFrom As String, ByVal xCC As String, ByVal xBCC As String, ByVal xSubject As String, Optional ByVal xAttach As String = "", Optional ByVal xBody As String = "")
            Using MyMailMessage As New Net.Mail.MailMessage()
                For Each x As String In xFrom.Split(";"c)
                    If x.Trim <> "" Then MyMailMessage.From = New Net.Mail.MailAddress(x.Trim)
                Next
                For Each x As String In xTo.Split(";"c)
                    If x.Trim <> "" Then MyMailMessage.To.Add(x.Trim)
                Next
                For Each x As String In xCC.Split(";"c)
                    If x.Trim <> "" Then MyMailMessage.CC.Add(x.Trim)
                Next
                For Each x As String In xBCC.Split(";"c)
                    If x.Trim <> "" Then MyMailMessage.Bcc.Add(x.Trim)
                Next
                MyMailMessage.Subject = xSubject
                MyMailMessage.Body = xBody
                For Each x As String In xAttach.Split(";"c)
                    If x <> "" Then MyMailMessage.Attachments.Add(New Net.Mail.Attachment(x))
                Next
                Dim SMTP As New Net.Mail.SmtpClient(xSMTP)
                SMTP.Credentials = New NetworkCredential(xUser, xPwd)
                SMTP.Send(MyMailMessage)
            End Using
        End Sub
    End Class

End Namespace
