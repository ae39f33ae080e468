' Stand-in for the maker's report renderer (ITooth_Reports): a plain stand-in that renders no report; it puts
' a short text summary of the batch, computed from the databases, into xMsgTransfer.xMsgStr.
Namespace ITooth_Reports

    Public Class xMsgTransfer
        Public Shared xMsgStr As String
    End Class

    Public Class rptClass
        Private Shared Function GetCount(ByVal xConn As String, ByVal strSQL As String, ByVal xBatchNo As String) As Object
            Using cn As New SqlConnection(xConn)
                Dim cmd As New SqlCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@BatchNo", xBatchNo)
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Claims, lines, benefit and member amounts and clinical errors of the posted batch (conClaims).</summary>
        Public Shared Sub ExportBatchReport(ByVal xBatchNo As String, ByVal bAuto As Boolean)
            Dim xConn As String = GetSetting("conClaims")
            Dim strFrom As String = " from tblClaimDetail d inner join tblClaimHeader h on d.FK_HeaderID = h.id where h.tBatchNo = @BatchNo"
            Dim xBenefit As Object = GetCount(xConn, "Select Sum(d.nLineAmt_Benefit)" & strFrom, xBatchNo)
            Dim xMember As Object = GetCount(xConn, "Select Sum(d.nLineAmt_Member)" & strFrom, xBatchNo)
            xMsgTransfer.xMsgStr = "Batch report " & xBatchNo & vbCrLf & _
                "Claims: " & GetCount(xConn, "Select Count(*) from tblClaimHeader where tBatchNo = @BatchNo", xBatchNo).ToString & vbCrLf & _
                "Lines: " & GetCount(xConn, "Select Count(*)" & strFrom, xBatchNo).ToString & vbCrLf & _
                "Benefit: " & Format(If(IsDBNull(xBenefit), 0, xBenefit), "0.00") & vbCrLf & _
                "Member portion: " & Format(If(IsDBNull(xMember), 0, xMember), "0.00") & vbCrLf & _
                "Clinical errors: " & GetCount(xConn, "Select Count(*) from tblClaimErr e inner join tblClaimHeader h on e.FK_ClaimHeaderID = h.id where h.tBatchNo = @BatchNo", xBatchNo).ToString
        End Sub

        ''' <summary>Claims and lines of the batch in the EDI error log (conSTR) and how many carry an error code.</summary>
        Public Shared Sub DoErrorReport(ByVal xBatchNo As String, ByVal bAuto As Boolean)
            Dim xConn As String = GetSetting("conSTR")
            xMsgTransfer.xMsgStr = "Error report " & xBatchNo & vbCrLf & _
                "Claims: " & GetCount(xConn, "Select Count(*) from EDIClaimInput where txtBatchNo = @BatchNo", xBatchNo).ToString & _
                ", with errors: " & GetCount(xConn, "Select Count(*) from EDIClaimInput where txtBatchNo = @BatchNo and txtErrCode is not null", xBatchNo).ToString & vbCrLf & _
                "Lines: " & GetCount(xConn, "Select Count(*) from tblEDILineItems where txtBatchNo = @BatchNo", xBatchNo).ToString & _
                ", with errors: " & GetCount(xConn, "Select Count(*) from tblEDILineItems where txtBatchNo = @BatchNo and txtErrCode is not null", xBatchNo).ToString
        End Sub
    End Class

End Namespace
