''' <summary>
''' Passes a batch number unchanged to SendClaimFile.DoClaimOutputFileHeader and does nothing else.
''' </summary>
Public Class StartClaimOutput

    Public Shared Sub StartClaimOutputNow(ByVal xBatchNo As String)
        SendClaimFile.DoClaimOutputFileHeader(xBatchNo)
    End Sub

End Class
