' Stand-in for the maker's report selector form: lists the batches of tblClaimHeader (conClaims) and shows
' rptClass's text summary of the chosen one.
Namespace ITooth_Reports
    Public Class frmReportSelector

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub frmReportSelector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("Select distinct tBatchNo from tblClaimHeader order by tBatchNo desc", GetSetting("conClaims"))
            da.Fill(ds, "Batches")
            lstBatches.DisplayMember = "tBatchNo"
            lstBatches.DataSource = ds.Tables("Batches")
        End Sub

        Private Sub btnBatchReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBatchReport.Click
            If lstBatches.SelectedIndex < 0 Then Exit Sub
            rptClass.ExportBatchReport(lstBatches.GetItemText(lstBatches.SelectedItem), False)
            txtReport.Text = xMsgTransfer.xMsgStr
        End Sub

        Private Sub btnErrorReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrorReport.Click
            If lstBatches.SelectedIndex < 0 Then Exit Sub
            rptClass.DoErrorReport(lstBatches.GetItemText(lstBatches.SelectedItem), False)
            txtReport.Text = xMsgTransfer.xMsgStr
        End Sub
    End Class
End Namespace
