' Stand-in for the maker's rule engine (RunClinicalRuleValidation): a plain stand-in that applies no clinical
' or scheme rules; it lets the program run and returns the number of claims of the batch in tblClaimHeader.
Namespace RunClinicalRuleValidation

    Friend Module BatchClaims
        Friend Function CountClaims(ByVal xConn As String, ByVal xBatchNo As String) As Integer
            Using cn As New SqlConnection(xConn)
                Dim cmd As New SqlCommand("Select Count(*) from tblClaimHeader where tBatchNo = @BatchNo", cn)
                cmd.Parameters.AddWithValue("@BatchNo", xBatchNo.Trim("'"c))
                cn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function
    End Module

    Public Class ClinValidation
        Public Shared Function RunClinValidation(ByVal xConn As String, ByVal xBatchNo As String, ByVal xHeaderID As Integer, ByVal bManual As Boolean, ByVal xDetailID As Integer, ByVal x6 As Object, ByVal x7 As Object, ByVal x8 As Object) As Integer
            Return CountClaims(xConn, xBatchNo)
        End Function
    End Class

    Public Class SchemeLimitations
        ''' <summary>The batch number comes bare or wrapped in single quotes.</summary>
        Public Shared Function RunSchemeLimitiations(ByVal xConn As String, ByVal xBatchNo As String, ByVal xHeaderID As Integer) As Integer
            Return CountClaims(xConn, xBatchNo)
        End Function
    End Class

End Namespace
