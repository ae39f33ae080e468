' Shared helpers against the claims database in My.Settings.conClaims: one finds the scheme on a
' member's non-current membership row, the other marks a batch summary as posted. Each call opens
' its own connection and keeps no state.
#Region "Imports"

Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.VisualBasic
Imports ITooth_Reports
Imports iTooth.ConnectionString
#End Region

Partial Public Class ReadEDIFACT

    Public Shared Function GetNonCurrentSchemeByMember(ByVal xMemberNo As String, ByVal xReturnType As String) As Integer
        Dim dsNonCurrentScheme As New DataSet
        Dim daNonCurrentScheme = _
         New SqlClient.SqlDataAdapter("Select FK_SchemeID From tblMemScheme where tMemNumber = @MemNo AND tStatus <> 'Cur'", My.Settings.conClaims)
        daNonCurrentScheme.SelectCommand.Parameters.AddWithValue("@MemNo", xMemberNo.Trim)
        daNonCurrentScheme.Fill(dsNonCurrentScheme)
        ' Only the first matching row is used; with no rows the function returns 0, so 0 means no
        ' non-current scheme.
        If dsNonCurrentScheme.Tables(0).Rows.Count > 0 Then
            If xReturnType = "SchemeCode" Then
                Dim xSchemeInfo As String = EDIFunctions.bdQuickFind _
                            (My.Settings.conClaims, "id", dsNonCurrentScheme.Tables(0).Rows(0).Item("FK_SchemeID"), _
                             "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                ' The second pipe-separated field of the lookup is returned, converted to the
                ' Integer return type.
                Dim xSchemeCode = xSchemeInfo.Split("|")
                dsNonCurrentScheme.Dispose()
                Return xSchemeCode(1)
            Else
                dsNonCurrentScheme.Dispose()
                Return dsNonCurrentScheme.Tables(0).Rows(0).Item("FK_SchemeID")
            End If
        Else
            dsNonCurrentScheme.Dispose()
        End If
        Return 0

    End Function
    Public Shared Sub UpdateBatchStatus(ByVal xBatchNo As String)
        Try

            Using xConn As New SqlConnection(My.Settings.conClaims)

                xConn.Open()
                Dim Comm13 As New SqlCommand("Update tblBatchSummary Set tStatus = 'Posted' where tBatchNo = @BatchNo", xConn)
                ' A Nothing batch number is sent as NULL, which the equality test never matches,
                ' so no row is updated.
                Comm13.Parameters.AddWithValue("@BatchNo", If(xBatchNo, CObj(DBNull.Value)))
                Comm13.ExecuteNonQuery()
                xConn.Close()
            End Using
        Catch ex As Exception
            ' The failure is shown to the user and swallowed, so callers cannot tell whether the
            ' update happened.
            MsgBox("Batch status for batch " & xBatchNo & " could not be updated - Error Message " & ex.Message)
        End Try
    End Sub

#Region "IMPORT CLAIM"

#End Region


End Class
