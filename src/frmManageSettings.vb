''' <summary>
''' MDI parent form for the settings screens: each menu handler opens a child form inside it, and
''' only the FTP screen is stretched to fill the client area. It also holds shared mail helpers.
''' SendConfirmation tags confirmation rows with per-switch recipients from GetSwitchTOCC, groups
''' them by switch, builds message bodies and sends them through SendAuthMail, using SMTP settings
''' from GetMailParameters. SendAuthMail takes its body from TestEmailVariable.xBody, not from a
''' parameter, so every caller must set that shared field first. SendConfirmation also passes
''' recipients through TestEmailVariable.xTo and xCC.
''' </summary>
Public Class frmManageSettings
 
    ''' <summary>
    ''' Sizes the active MDI child to the MdiClient's client rectangle. It needs an active child,
    ''' because ActiveMdiChild is Nothing otherwise. If no MdiClient is found, the child gets
    ''' Rectangle.Empty.
    ''' </summary>
    Private Sub FillActiveChildFormToClient()
        Dim ActiveChild As Form = Me.ActiveMdiChild
        Dim ChildClientRectangle As Rectangle = Rectangle.Empty

        Dim child As Control
        ' The MdiClient is the control that hosts child windows in an MDI container; if there were
        ' several, the last one found would win.
        For Each child In Me.Controls
            If TypeOf (child) Is MdiClient Then
                ChildClientRectangle = child.ClientRectangle
            End If
        Next

        ActiveChild.Bounds = ChildClientRectangle
    End Sub

    Private Sub FTPSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FTPSettingsToolStripMenuItem.Click
        Dim f As New FTPChecker.FTPParamaters
        f.MdiParent = Me
        f.Show()
        ' Must run after Show, so that the new FTP form is the active child that gets resized.
        FillActiveChildFormToClient()
    End Sub

    Private Sub SetupMailTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupMailTypesToolStripMenuItem.Click
        Dim f As New frmEmail
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Sends a test mail using the settings row whose id is TestEmailVariable.xType, addressed to
    ''' TestEmailVariable.xTo. The body is whatever TestEmailVariable.xBody currently holds.
    ''' </summary>
    Private Sub SendTestEmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendTestEmailToolStripMenuItem.Click
        Dim dia As New diaTestEmail
        dia.ShowDialog()
        If dia.DialogResult = DialogResult.OK Then
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter("Select * From tblEmailSettings where id = @id", My.Settings.conSTR)
            da.SelectCommand.Parameters.AddWithValue("@id", TestEmailVariable.xType)
            da.Fill(ds)
            ' With no matching settings row, nothing is sent and the user gets no message.
            If ds.Tables(0).Rows.Count > 0 Then
                Dim bTemp As String = Nothing
                Dim xSSL As String = ds.Tables(0).Rows(0).Item("txtDefaultCredentials").ToString
                Dim xCredentials As String = ds.Tables(0).Rows(0).Item("txtSSLState").ToString
                If xSSL = "Yes" Then bTemp = "UseDefaultCredentials"
                If xCredentials = "Yes" And xSSL = "Yes" Then bTemp = "UseDefaultCredentials and SSL"
                If xCredentials = "Yes" And xSSL = "Yes" Then bTemp = "SSL"
                Dim xMailProcess As String = ds.Tables(0).Rows(0).Item("txtMailProcess").ToString
                ' CC and BCC are passed as empty strings; each splits to a single empty entry,
                ' which the CC and BCC loops skip.
                SendAuthMail(ds.Tables(0).Rows(0).Item("txtSMTPServer"), ds.Tables(0).Rows(0).Item("txtUser"), ds.Tables(0).Rows(0).Item("txtPwd"), TestEmailVariable.xTo, ds.Tables(0).Rows(0).Item("txtFromAddress"), "", "", "Test Email")
            End If
        End If
    End Sub

    ''' <summary>
    ''' All address arguments take several entries separated by ";". Any exception, whether from
    ''' building the message or from sending it, is shown in a message box and not rethrown, so
    ''' callers cannot tell whether the mail went out. Disposing the message in Finally also
    ''' releases any attachment file handles.
    ''' </summary>
    Public Shared Sub SendAuthMail(ByVal xSMTP As String, ByVal xUser As String, ByVal xPwd As String, ByVal xTo As String, ByVal xFrom As String, ByVal xCC As String, ByVal xBCC As String, ByVal xSubject As String, Optional ByVal xAttach As String = "")
       
        Dim MyMailMessage As New System.Net.Mail.MailMessage()
        Try

            ' MailMessage has a single From, so each pass overwrites it; for "a@x;b@y" the mail is
            ' sent from b@y.
            Dim address_from() = xFrom.Split(";")
            Dim x, y, z As Integer
            For x = 0 To address_from.length - 1
                MyMailMessage.From = New System.Net.Mail.MailAddress(Trim(address_from(x)))
            Next
            Array.Clear(address_from, 0, address_from.Length)

            ' Unlike CC and BCC, empty entries are not skipped here. An empty or trailing ";"
            ' entry makes Add throw, control goes to the Catch, and nothing is sent.
            Dim address_to() = xTo.Split(";")
            For x = 0 To address_to.length - 1
                MyMailMessage.To.Add(Trim(address_to(x)))
            Next
            Array.Clear(address_to, 0, address_to.Length)

            Dim address_cc() = xCC.Split(";")
            For x = 0 To address_cc.length - 1
                If address_cc(x) <> "" Then MyMailMessage.CC.Add(Trim(address_cc(x)))
            Next
            Array.Clear(address_cc, 0, address_cc.Length)

            Dim address_bcc() = xBCC.Split(";")
            For x = 0 To address_bcc.length - 1
                If address_bcc(x) <> "" Then MyMailMessage.Bcc.Add(Trim(address_bcc(x)))
            Next

            If Not String.IsNullOrEmpty(xSubject) Then MyMailMessage.Subject = xSubject

           
            ' Reads the body from shared state. SendConfirmation sets xBody just before each call;
            ' the test-mail path relies on whatever value is already there.
            If Not String.IsNullOrEmpty(TestEmailVariable.xBody) Then MyMailMessage.Body = TestEmailVariable.xBody

            ' Attachments are file paths separated by ";", and empty entries are skipped. So
            ' "a.csv;b.csv;", as built by SendConfirmation, yields two attachments.
            If xAttach <> "" Then
                Dim address_attach() = xAttach.Split(";")

                For y = 0 To address_attach.length - 1
                    If Len(address_attach(y)) > 0 Then
                        Dim disAttachment As New System.Net.Mail.Attachment(address_attach(y))
                        MyMailMessage.Attachments.Add(disAttachment)
                    End If
                Next
            End If

            Dim SMTP As New System.Net.Mail.SmtpClient(xSMTP) 'SMTP server client

            ' Credentials are always set from the arguments, even when they are empty.
            SMTP.Credentials = New System.Net.NetworkCredential(xUser, xPwd)
            SMTP.Send(MyMailMessage)
        Catch ex As Exception
            MsgBox("Mail message could not be send due to an SMTP Exeption - " & ex.Message.ToString)
        Finally
            MyMailMessage.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Works in two passes over the "Confirmations" table. First it writes each switch's
    ''' confirmation type and recipients into the rows. Then it walks the typed rows sorted by
    ''' switch, sending "Single" rows one mail each and batching "Norm" rows into one mail per
    ''' switch.
    ''' </summary>
    Public Shared Sub SendConfirmation(ByVal ds As DataSet, Optional ByVal AutoMember As Boolean = False)
        Dim xFilter As String
        Dim xSort As String
        Dim xSwitchId, mailBody, mailSubject As String
        For Each r As DataRow In ds.Tables("Confirmations").Rows
            ' Returns [blnMail, tMailTo, tMailCC, fMailFormat], or an empty list when the switch
            ' is not registered; in that case the row is left as is.
            Dim temp As ArrayList = GetSwitchTOCC(r("txtSwitchID"))
            If temp.Count > 0 Then
                ' Rows whose switch has mail turned off or has no format keep their existing
                ' txtConfirmType. They reach the second pass only if that column already holds
                ' text.
                If temp.Item(0) = "False" Or String.IsNullOrEmpty(temp.Item(3)) Then
                    Continue For
                End If
                r("txtConfirmType") = temp.Item(3)
                r("txtMailTo") = temp.Item(1)
                r("txtMailCC") = temp.Item(2)
            End If
        Next
        ' Sorting by switch ID keeps each switch's rows together, which the boundary check below
        ' depends on.
        xSort = String.Format("{0} {1}", "txtSwitchID", "Asc")
        ' A DataTable expression filter: only rows with a non-empty confirmation type are
        ' processed.
        xFilter = "Len(txtConfirmType) > 0"
        xSwitchId = String.Empty
        mailSubject = "Files Received by Fenritro Health - " & Now.ToShortDateString
        mailBody = "The following file/s were received: " & vbNewLine & vbNewLine
        ' True while "Norm" lines for the current switch are waiting in mailBody and have not been
        ' sent yet.
        Dim firstCount As Boolean = False
        Dim mail_args As New ArrayList
        Dim attachment As String = String.Empty

        For Each r As DataRow In ds.Tables("Confirmations").Select(xFilter, xSort)
            Dim xConfirmType As String = r.Item("txtConfirmType").ToString
            ' When the switch changes, the pending batch for the previous switch is flushed.
            ' TestEmailVariable.xTo and xCC still hold the previous row's recipients here, because
            ' they are reassigned only at the end of each iteration.
            If r.Item("txtSwitchID") <> xSwitchId Then
                xSwitchId = r.Item("txtSwitchID")
                If firstCount Then
                    mail_args = GetMailParameters(My.Settings.AppMailType)
                    mailBody = mailBody & vbNewLine & vbNewLine & "Regards" & vbNewLine & vbNewLine & "The Fenritro Health EDI Team"
                    TestEmailVariable.xBody = mailBody
                    ' Indexes follow the order in GetMailParameters: 0 is the SMTP server, 2 the
                    ' user, 3 the password and 6 the from address. The list is empty if
                    ' AppMailType matches no settings row.
                    SendAuthMail(mail_args(0), mail_args(2), mail_args(3), TestEmailVariable.xTo, mail_args(6), TestEmailVariable.xCC, "claims.notify@mail.example", mailSubject, attachment)
                    firstCount = False
                    mailBody = "The following file/s were received: " & vbNewLine & vbNewLine
                    attachment = String.Empty
                End If
            End If
            ' Only "Norm" and "Single" produce mail; a row with any other type only updates the
            ' recipients carried forward.
            Select Case xConfirmType
                Case "Norm"
                    ' txtClaimTotal is divided by 100 before display, so a stored 123456 prints as
                    ' R1234.56.
                    mailBody = mailBody & r.Item("txtFileName") & " - " & "No of Claims " & r.Item("numClaimCount") & " - " & "Total Gross Amount - R" & CDec(r.Item("txtClaimTotal") / 100) & " - " & r.Item("txtEDIMessage") & vbNewLine
                    If Not String.IsNullOrEmpty(r.Item("txtAttachement")) Then
                        ' Builds a ";"-separated attachment list with a trailing ";", for example
                        ' "a.csv;b.csv;".
                        If attachment.Length = 0 Then
                            attachment = r.Item("txtAttachement") & ";"
                        Else
                            attachment = attachment & r.Item("txtAttachement") & ";"
                        End If
                    End If
                    firstCount = True
                Case "Single"
                    ' A "Single" row replaces the attachment list with its own file. Any "Norm"
                    ' lines already pending for this switch go out in the same body, because
                    ' mailBody is not cleared before appending.
                    If Not String.IsNullOrEmpty(r.Item("txtAttachement")) Then
                        attachment = r.Item("txtAttachement")
                    End If

                    mailBody = mailBody & r.Item("txtFileName") & " - " & "No of Claims " & r.Item("numClaimCount") & " - " & "Total Gross Amount - R" & CDec(r.Item("txtClaimTotal") / 100) & " - " & r.Item("txtEDIMessage") & vbNewLine
                    mail_args = GetMailParameters(My.Settings.AppMailType)
                    mailBody = mailBody & vbNewLine & vbNewLine & "Regards" & vbNewLine & vbNewLine & "The Fenritro Health EDI Team"
                    TestEmailVariable.xBody = mailBody
                    ' Recipients come from this row itself, since the mail is sent right away.
                    TestEmailVariable.xTo = r.Item("txtMailTo").ToString
                    TestEmailVariable.xCC = r.Item("txtMailCC").ToString
                    SendAuthMail(mail_args(0), mail_args(2), mail_args(3), TestEmailVariable.xTo, mail_args(6), TestEmailVariable.xCC, "claims.notify@mail.example", mailSubject, attachment)
                    firstCount = False
                    mailBody = "The following file/s were received: " & vbNewLine & vbNewLine
                    attachment = String.Empty
            End Select
            ' Carried forward so that the next switch-boundary flush, or the final flush,
            ' addresses the batch to its own switch's recipients.
            TestEmailVariable.xTo = r.Item("txtMailTo").ToString
            TestEmailVariable.xCC = r.Item("txtMailCC").ToString
        Next
        ' Sends the last switch's "Norm" batch, because no later row triggers a boundary flush for
        ' it.
        If firstCount = True Then
            mail_args = GetMailParameters(My.Settings.AppMailType)
            mailBody = mailBody & vbNewLine & vbNewLine & "Regards" & vbNewLine & vbNewLine & "The Fenritro Health EDI Team"
            TestEmailVariable.xBody = mailBody
            SendAuthMail(mail_args(0), mail_args(2), mail_args(3), TestEmailVariable.xTo, mail_args(6), TestEmailVariable.xCC, "claims.notify@mail.example", mailSubject, attachment)
        End If
        attachment = String.Empty
    End Sub
    ''' <summary>
    ''' Returns nine strings from the first tblEmailSettings row for the mail type, in this fixed
    ''' order: SMTP, POP3, user, password, SSL state, default credentials, from, to and copy. It
    ''' returns an empty list if no row matches. A Nothing type is queried as an empty string.
    ''' </summary>
    Public Shared Function GetMailParameters(ByVal xType As String) As ArrayList
        Dim result As New ArrayList
        Dim ds As New DataSet
        Dim da As New SqlClient.SqlDataAdapter("Select * from tblEmailSettings where txtMailType = @MailType", My.Settings.conSTR)
        da.SelectCommand.Parameters.AddWithValue("@MailType", If(xType, String.Empty))
        Dim cb As New SqlClient.SqlCommandBuilder(da)
        da.Fill(ds, "MailInfo")
        If ds.Tables("MailInfo").Rows.Count > 0 Then
            ' Tables(0) is the "MailInfo" table just filled, because the DataSet is new and holds
            ' only that table.
            Dim dr As DataRow = ds.Tables(0).Rows(0)
            result.Add(dr("txtSmTPServer").ToString)
            result.Add(dr("txtPop3Server").ToString)
            result.Add(dr("txtUser").ToString)
            result.Add(dr("txtPwd").ToString)
            result.Add(dr("txtSSLState").ToString)
            result.Add(dr("txtDefaultCredentials").ToString)
            result.Add(dr("txtFromAddress").ToString)
            result.Add(dr("txtToAddress").ToString)
            result.Add(dr("txtCopyAddress").ToString)
        End If
        Return result
    End Function
    ''' <summary>
    ''' Returns [blnMail, tMailTo, tMailCC, fMailFormat] as strings from the first matching
    ''' tblSwitchInfo row, or an empty list. SendConfirmation compares item 0 with "False" and uses
    ''' item 3 as the confirmation type.
    ''' </summary>
    Public Shared Function GetSwitchTOCC(ByVal xSwitchID As String) As ArrayList
        Dim result As New ArrayList
        Dim ds As New DataSet
        Dim da As New SqlClient.SqlDataAdapter("Select * from tblSwitchInfo where tSwitchID = @SwitchID", My.Settings.conSTR)
        da.SelectCommand.Parameters.AddWithValue("@SwitchID", If(xSwitchID, String.Empty))
        Dim cb As New SqlClient.SqlCommandBuilder(da)
        da.Fill(ds, "SwitchInfo")
        If ds.Tables("SwitchInfo").Rows.Count > 0 Then
            result.Add(ds.Tables("SwitchInfo").Rows(0)("blnMail").ToString)
            result.Add(ds.Tables("SwitchInfo").Rows(0)("tMailTo").ToString)
            result.Add(ds.Tables("SwitchInfo").Rows(0)("tMailCC").ToString)
            result.Add(ds.Tables("SwitchInfo").Rows(0)("fMailFormat").ToString)
        End If
        Return result
    End Function
    Private Sub SwitchRegistrationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchRegistrationsToolStripMenuItem.Click
        Dim f As New frmSwitchManager
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub CreateNewUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New frmUserNew
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub AdditionalErrorCodeInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdditionalErrorCodeInfoToolStripMenuItem.Click
        Dim f As New frmErrAddInfo
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub CreateUserLoginPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateUserLoginPasswordToolStripMenuItem.Click
        Dim f As New frmUserNew
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub ChangeUserDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUserDetailsToolStripMenuItem.Click
        Dim f As New frmUserNew
        ' Setting Tag to "edit" is the only difference from the create-user handler; frmUserNew
        ' receives the mode through it.
        f.Tag = "edit"
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub SplitClaimsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SplitClaimsToolStripMenuItem.Click
        Dim f As New frmSplit
        f.MdiParent = Me
        f.Show()
    End Sub
End Class
