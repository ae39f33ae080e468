' Lets the user pick a load date and a switch, then rebuilds and resends confirmation mails for
' the EDI claim files loaded that day. Leaving the date picker queries the distinct senders for
' that date and fills the combo box with "All" plus their looked-up names. Button1 then lists the
' matching file names and gathers each file's header row count, claimed total and sender. It hands
' them to BuldResendDS, which appends one row per file to the shared dsConfirm table. Only the
' last file's call sends, so DoResend receives every accumulated row in one pass.
Imports System.Data.SqlClient
Public Class frmResendMails
    ''' <summary>
    ''' Holds the Confirmations table built on load; Button1_Click clears its rows before each
    ''' resend run, and BuldResendDS appends to it.
    ''' </summary>
    Dim dsConfirm As New DataSet

    Private Sub frmResendMails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns are added by name only, so each holds strings; BuldResendDS fills them by these
        ' exact names, and txtConfirmType, txtMailTo and txtMailCC are never set here.
        dsConfirm.Tables.Add("Confirmations")
        dsConfirm.Tables("Confirmations").Columns.Add("txtFileName")
        dsConfirm.Tables("Confirmations").Columns.Add("txtSwitchID")
        dsConfirm.Tables("Confirmations").Columns.Add("txtEDIMessage")
        dsConfirm.Tables("Confirmations").Columns.Add("numClaimCount")
        dsConfirm.Tables("Confirmations").Columns.Add("txtClaimTotal")
        dsConfirm.Tables("Confirmations").Columns.Add("txtConfirmType")
        dsConfirm.Tables("Confirmations").Columns.Add("txtMailTo")
        dsConfirm.Tables("Confirmations").Columns.Add("txtMailCC")
        dsConfirm.Tables("Confirmations").Columns.Add("txtAttachement")
    End Sub


    ''' <summary>
    ''' lFileDetails must hold, in order, the header row count, the claimed total and the sender ID,
    ''' as Button1_Click adds them. xSendNow triggers DoResend on the whole accumulated table, not
    ''' just this row.
    ''' </summary>
    Private Sub BuldResendDS(ByVal xFile As String, ByVal lFileDetails As ArrayList, ByVal xSendNow As Boolean)
        Dim drow As DataRow = dsConfirm.Tables("Confirmations").NewRow

        drow("txtFileName") = xFile
        drow("numClaimCount") = lFileDetails(0)
        drow("txtClaimTotal") = lFileDetails(1)
        drow("txtSwitchID") = lFileDetails(2)
        drow("txtAttachement") = ""
        drow("txtEDIMessage") = "File loaded (Amount exclude all 8099 tariff code amounts)"
        Dim SwitchCode As String = ReadEDIFACT.MNS(drow("txtSwitchID"))

        ' The second lookup runs only when the first returned text; an empty SwitchCode skips the
        ' attachment branch below and leaves txtAttachement empty.
        If Not String.IsNullOrEmpty(SwitchCode) Then
            SwitchCode = bdQuickFind(My.Settings.conSTR, "tSwitchID", SwitchCode, "tblSwitchInfo", "", "", "txtAttachmentFormat", "tSwitchName")
        End If

        If String.IsNullOrEmpty(SwitchCode) Or SwitchCode.Contains("None") Then
        Else
            ' The looked-up value is split on "|" and its second and third parts are passed to
            ' Form1.GetErrors; any text returned becomes the attachment and extends the message.
            Dim Attachement As Object = SwitchCode.Split("|")
            Dim MesgBody As String = Form1.GetErrors(xFile, Trim(Attachement(1).ToString), Trim(Attachement(2).ToString))

            drow("txtAttachement") = MesgBody

            If Not String.IsNullOrEmpty(MesgBody) Then
                drow("txtEDIMessage") = drow("txtEDIMessage") & " but with errors - See attachment"
            End If
        End If

        dsConfirm.Tables("Confirmations").Rows.Add(drow)

        If xSendNow Then
            DoResend(dsConfirm)
        End If
    End Sub

    ''' <summary>
    ''' Sends every row in ds at once. On failure the cursor is restored, the exception text is
    ''' shown and the form stays open; on success the form closes.
    ''' </summary>
    Private Sub DoResend(ByVal ds As DataSet)
        Cursor = Cursors.WaitCursor

        Try
            frmManageSettings.SendConfirmation(ds, False)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox("One or more mail message could not be send" & vbCrLf & ex.ToString)
            Exit Sub
        End Try

        Cursor = Cursors.Default
        MsgBox("Confirmation mails send")

        Me.Close()
    End Sub

    Private Sub DateTimePicker1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.Enter
        Label3.Text = "Use TAB key to populate the available Switches in the Combobox below"
        Label3.Visible = True
    End Sub

    Private Sub DateTimePicker1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.Leave
        Label3.Visible = False
    End Sub

    Private Sub DateTimePicker1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DateTimePicker1.Validating
        ComboBox1.Items.Clear()
        Dim ds As New DataSet
        Dim i As Integer
        Dim SwitchesList As ArrayList
        ' SQL Server style 112 turns dteUpdateDate into yyyymmdd text, so it compares against the
        ' picker value formatted the same way, ignoring the time of day.
        Dim sSQL As String = "Select Distinct Interchange_Sender from EDIClaimInput where (Convert(VARCHAR(10), dteUpdateDate, 112)) = @UpdateDate"
        Dim con As New SqlClient.SqlConnection(My.Settings.conSTR)
        Dim adapter As New SqlClient.SqlDataAdapter(sSQL, con)
        adapter.SelectCommand.Parameters.AddWithValue("@UpdateDate", DateTimePicker1.Value.ToString("yyyyMMdd"))

        adapter.Fill(ds, "tblListFiles")
        ' With no senders for the date, the combo box and Button1 are disabled, so no resend can
        ' start.
        If ds.Tables("tblListFiles").Rows.Count = 0 Then
            MsgBox("No files to confirm found for " & DateTimePicker1.Value.ToString("yyyyMMdd"))
            ds.Clear()
            con.Close()
            ComboBox1.Enabled = False
            Button1.Enabled = False
            Exit Sub
        End If

        SwitchesList = New ArrayList

        For i = 0 To ds.Tables("tblListFiles").Rows.Count - 1
            ' Senders whose name lookup returns nothing are dropped; if none remain, the Else
            ' branch below disables the controls as for an empty query.
            Dim SwitchName As String = bdQuickFind(My.Settings.conSTR, "tSwitchID", ds.Tables("tblListFiles").Rows(i).Item("Interchange_Sender"), "tblSwitchInfo", "", "", "tSwitchName", Nothing)

            If Len(SwitchName) > 0 Then
                SwitchesList.Add(SwitchName)
            End If
        Next

        If SwitchesList.Count > 0 Then
            ' "All" is listed first; Button1_Click treats it as no sender filter.
            ComboBox1.Items.Add("All")

            For Each Switch As Object In SwitchesList
                ComboBox1.Items.Add(Switch.ToString)
            Next
        Else
            MsgBox("No file to confirm were found for " & sender.value.ToString)
            ds.Clear()
            con.Close()
            ComboBox1.Enabled = False
            Button1.Enabled = False
            Exit Sub
        End If

        ComboBox1.Enabled = True
        Button1.Enabled = True
        ComboBox1.Focus()
        ds.Clear()
        con.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ds As New DataSet
        Dim i As Integer
        Dim MessageBody As String = String.Empty
        Dim TheFilesList As ArrayList
        Dim sSQL As String = String.Empty
        Dim start As Integer
        Dim sLength As Integer
        Dim sPos As Integer
        Dim SenderID As String
        Dim resendFilesAdapter As SqlClient.SqlDataAdapter
        Dim resendFilesCon As New SqlClient.SqlConnection(My.Settings.conSTR)

        If ComboBox1.Text = "All" Then
            sSQL = "Select Distinct txtFileName from EDIClaimInput where (Convert(VARCHAR(10), dteUpdateDate, 112)) = @UpdateDate"
        Else
            ' The sender ID is the text before the first "|", so a choice without one, such as an
            ' empty box, stops here.
            sPos = ComboBox1.Text.IndexOf("|")
            If sPos < 0 Then
                MsgBox("Select a switch to resend")
                Exit Sub
            End If
            sLength = Len(ComboBox1.Text)
            ' start always equals sPos: for "ABC|Name", length 8 and sPos 3 give 8-(8-3)=3, so
            ' SenderID is "ABC".
            start = sLength - (sLength - sPos)
            SenderID = ComboBox1.Text.Substring(0, start)

            sSQL = String.Concat("Select Distinct txtFileName from EDIClaimInput where (Convert(VARCHAR(10), dteUpdateDate, 112)) = @UpdateDate", " AND Interchange_Sender = @SenderID")
        End If

        resendFilesAdapter = New SqlClient.SqlDataAdapter(sSQL, resendFilesCon)
        resendFilesAdapter.SelectCommand.Parameters.AddWithValue("@UpdateDate", DateTimePicker1.Value.ToString("yyyyMMdd"))
        If ComboBox1.Text <> "All" Then
            resendFilesAdapter.SelectCommand.Parameters.AddWithValue("@SenderID", SenderID)
        End If

        resendFilesAdapter.Fill(ds, "tblFiles")

        MessageBody = String.Empty
        ' Rows from any earlier run are removed so DoResend mails only this run's files.
        dsConfirm.Tables("Confirmations").Clear()

        TheFilesList = New ArrayList
        For i = 0 To ds.Tables("tblFiles").Rows.Count - 1
            Dim headerAdapter As SqlClient.SqlDataAdapter
            Dim detailInfoAdapter As SqlClient.SqlDataAdapter
            Dim thisMessage As String
            Dim HeaderMinID As Integer
            Dim HeaderMaxID As Integer

            thisMessage = "Select * from EDIClaimInput where txtFileName = @FileName"
            headerAdapter = New SqlClient.SqlDataAdapter(thisMessage, resendFilesCon)
            headerAdapter.SelectCommand.Parameters.AddWithValue("@FileName", ds.Tables("tblFiles").Rows(i).Item("txtFileName"))

            ' Fill appends to HeaderInfo, which is why it is cleared at the end of each pass; Min
            ' and Max of id then cover only this file's headers.
            headerAdapter.Fill(ds, "HeaderInfo")

            TheFilesList.Add(ds.Tables("HeaderInfo").Rows.Count)

            HeaderMinID = ds.Tables("HeaderInfo").Compute("Min(id)", Nothing)
            HeaderMaxID = ds.Tables("HeaderInfo").Compute("Max(id)", Nothing)

            ' Line items are summed over the id range from this file's lowest to highest header
            ' id, so every header id inside that range is counted.
            thisMessage = "Select Sum(dAmtClaimed) as TotalClaimed from tblEdiLineItems where FK_EdiClaimInputID >= " & HeaderMinID & " AND FK_EdiClaimInputID <= " & HeaderMaxID
            detailInfoAdapter = New SqlClient.SqlDataAdapter(thisMessage, resendFilesCon)

            detailInfoAdapter.Fill(ds, "DetailInfo")

            ' These Adds must stay in this order, after the row count, because BuldResendDS reads
            ' indexes 0, 1 and 2.
            TheFilesList.Add(ds.Tables("DetailInfo").Rows(0).Item("TotalClaimed"))
            TheFilesList.Add(ds.Tables("HeaderInfo").Rows(0).Item("Interchange_Sender"))

            ' Only the last file passes True, so the send happens once after every file's row is
            ' in dsConfirm; an empty file list sends nothing.
            If i = ds.Tables("tblFiles").Rows.Count - 1 Then
                BuldResendDS(ds.Tables("tblFiles").Rows(i).Item("txtFileName"), TheFilesList, True)
            Else
                BuldResendDS(ds.Tables("tblFiles").Rows(i).Item("txtFileName"), TheFilesList, False)
            End If

            ' Reset so the next file's Min, Max and Rows(0) see only its own data.
            TheFilesList.Clear()
            ds.Tables("HeaderInfo").Clear()
            ds.Tables("DetailInfo").Clear()
        Next
        ds.Clear()
        ds.Dispose()
        resendFilesCon.Close()
    End Sub
End Class
