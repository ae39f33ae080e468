' Folds modifier line items of an EDI claim into the claim's other line items and writes the
' result to tblEDILineItems. On load the typed dataset supplies batch numbers to ComboBox1.
' Picking a batch fills ComboBox2 with its claim numbers, and picking a claim reloads
' DataGridView1 straight from the database. Button1 adds each modifier row into the nearest
' non-modifier row above it, while Button2 spreads a single modifier across all non-modifier rows
' in proportion to their amounts. Both buttons update the kept rows, delete the modifier rows by
' id and then reload the grid.
Imports System.Data.SqlClient
Public Class frmModifier
    Const q = "'"

    Private Sub frmModifier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With constraints off, the partial fill below is not checked against the typed table's
        ' keys and non-null rules.
        DsEDI.EnforceConstraints = False
        TblEDILineItemsTableAdapter.FillByModifierClaimsOnly(DsEDI.tblEDILineItems)
        If DsEDI.tblEDILineItems.Count > 0 Then

            ComboBox1.DataSource = DsEDI.tblEDILineItems
            ComboBox1.ValueMember = "txtBatchNo"
            ComboBox1.DisplayMember = "txtBatchNo"
        Else
            ' With no rows, every control is hidden except RichTextBox1, so the form shows only
            ' that box.
            Dim snglRTB As Control
            For Each snglRTB In Me.Controls
                snglRTB.Visible = False

            Next snglRTB
            RichTextBox1.Visible = True
        End If
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        FillCombo2(ComboBox1.Text)
    End Sub
    Private Sub FillCombo2(ByVal xBatchNo As String)
        ComboBox2.Items.Clear()
        Dim row As DataRow
        For Each row In DsEDI.tblEDILineItems
            ' One item is added per matching line item, so a claim number appears once for each of
            ' its rows.
            If row("txtBatchNo") = xBatchNo Then
                ComboBox2.Items.Add(row("txtClaimNo"))
            End If

        Next row
        If ComboBox2.Items.Count > 0 Then
            ' Setting the index raises ComboBox2.TextChanged, which loads the grid for the first
            ' claim.
            ComboBox2.SelectedIndex = 0
        End If
    End Sub
    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Dim cn As New SqlConnection(My.Settings.conSTR)
        Dim ds As New DataSet
        ' Column order matters, because the header setup below works by position and the buttons
        ' read the cells by these names.
        Dim cmd As String = "Select id, txtBatchNo, txtClaimNo, tTariffCode, tModifierCode, dAmtClaimed from tblEDILineItems Where txtBatchNo = @BatchNo and txtClaimNo = @ClaimNo"
        Dim da As New SqlDataAdapter(cmd, cn)
        da.SelectCommand.Parameters.AddWithValue("@BatchNo", ComboBox1.Text)
        da.SelectCommand.Parameters.AddWithValue("@ClaimNo", ComboBox2.Text)
        Dim cb As New SqlCommandBuilder(da)
        da.Fill(ds, "ClaimData")
        DataGridView1.DataSource = ds.Tables("ClaimData")
        With DataGridView1
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "Batch No"
            .Columns(2).HeaderText = "Claim No"
            .Columns(3).HeaderText = "Tariff Code"
            .Columns(4).HeaderText = "Modifier Code"
            .Columns(5).HeaderText = "Amount Claimed"
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim xLineItem As Integer
        Dim xMod As String
        Dim xAmt, xNewAmt As Decimal
        Dim xID As Integer
        Dim row As DataGridViewRow
        Dim xRow As Integer = 0
        ' Rows are taken by index, because reloading the grid below changes the row collection.
        Do While xRow < DataGridView1.Rows.Count
            row = DataGridView1.Rows(xRow)
            ' A row without a modifier becomes the merge target, and xLineItem and xID keep the
            ' latest such row. For example, A(100, no modifier) followed by B(20, modifier M)
            ' leaves A with M and 120, and B is deleted.
            If IsDBNull(row.Cells("tModifierCode").Value) Then
                xLineItem = row.Index
                xID = row.Cells("id").Value 'added id to col 0 of datagrid, so that it could be dynamically updated
            Else
                xMod = row.Cells("tModifierCode").Value
                xAmt = row.Cells("dAmtClaimed").Value
                xNewAmt = CDec(DataGridView1.Rows(xLineItem).Cells("dAmtClaimed").Value) + xAmt
                DataGridView1.Rows(xLineItem).Cells("tModifierCode").Value = xMod
                DataGridView1.Rows(xLineItem).Cells("dAmtClaimed").Value = xNewAmt
                UpdateClaimLines(xID, xMod, xNewAmt)
                DeleteClaimLines(row.Cells("id").Value)
                ' After each merge the grid is reloaded from the database, so later rows are read
                ' from the refreshed data.
                ComboBox2_TextChanged(sender, e)

            End If
            xRow += 1
        Loop

    End Sub
    Private Sub UpdateClaimLines(ByVal xID As Integer, ByVal xMod As String, ByVal xAmt As Decimal)
        Dim cn As New SqlConnection(My.Settings.conSTR)
        Dim ds As New DataSet
        'added id to col 0 of datagrid, so that it could be dynamically updated
        Dim cmd As String = "Update tblEDILineItems Set tModifierCode = @ModifierCode,dAmtClaimed = @AmtClaimed Where id = " & xID
        Dim da As New SqlDataAdapter(cmd, cn)
        ' When xMod is Nothing an empty string is sent instead, because a parameter given Nothing
        ' has no value and the command would fail.
        da.SelectCommand.Parameters.AddWithValue("@ModifierCode", If(xMod, String.Empty))
        da.SelectCommand.Parameters.AddWithValue("@AmtClaimed", xAmt)
        Dim cb As New SqlCommandBuilder(da)
        da.Fill(ds, "Update")
    End Sub
    Private Sub DeleteClaimLines(ByVal xID As Integer)
        Dim cn As New SqlConnection(My.Settings.conSTR)
        Dim ds As New DataSet
        'added id to col 0 of datagrid, so that it could be dynamically updated
        Dim cmd As String = "Delete from tblEDILineItems Where id = " & xID
        Dim da As New SqlDataAdapter(cmd, cn)
        Dim cb As New SqlCommandBuilder(da)
        ' The DELETE runs through Fill in the same way as the update.
        da.Fill(ds, "Delete")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only the on-screen grid becomes editable. Nothing in this handler writes to the
        ' database.
        DataGridView1.EditMode = DataGridViewEditMode.EditOnEnter
        DataGridView1.AllowUserToDeleteRows = True
        RichTextBox1.Text = "Although you are now able to manually manipulate the screen date it will not be saved"
        RichTextBox1.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim xMod As String = String.Empty
        Dim xAmt, xOrigAmt As Decimal
        xOrigAmt = 0 'original amt before modifiers
        Dim xModCount As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' The first pass sums the non-modifier amounts into xOrigAmt by adding every row and
            ' then subtracting the modifier rows. It keeps the one modifier code and amount, and
            ' stops on a second modifier.
            xOrigAmt = xOrigAmt + CDec(row.Cells("dAmtClaimed").Value)
            If Not IsDBNull(row.Cells("tModifierCode").Value) Then
                xModCount = xModCount + 1
                xMod = row.Cells("Tmodifiercode").Value
                xAmt = row.Cells("damtClaimed").Value
                'remove amount of mod from total
                xOrigAmt -= CDec(row.Cells("dAmtClaimed").Value)
                If xModCount > 1 Then
                    MsgBox("There are more than one modifier on the claim - Please edit manually")
                    Exit Sub
                End If
            End If

        Next row

        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsDBNull(row.Cells("tModifierCode").Value) Then
                row.Cells("tModifierCode").Value = xMod
                ' Each amount grows by its share of the modifier. With rows of 60 and 40 and a
                ' modifier of 10, the rows become 66 and 44. If there is no modifier row, the
                ' amounts stay the same and the code is set to empty. If xOrigAmt is 0, Decimal
                ' division throws.
                row.Cells("dAmtClaimed").Value = CDec(row.Cells("dAmtClaimed").Value) + CDec(row.Cells("dAmtClaimed").Value) / xOrigAmt * xAmt
                'add mod claim in back into original claim
                UpdateClaimLines(row.Cells("id").Value, xMod, CDec(row.Cells("dAmtClaimed").Value))
            Else
                DeleteClaimLines(row.Cells("id").Value)
            End If
        Next row

        ' The grid is reloaded so it shows the updated and deleted rows.
        ComboBox2_TextChanged(sender, e)
    End Sub
End Class
