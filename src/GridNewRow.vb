''' <summary>
''' Adding a row through a data-bound grid under Mono. Mono's grid runs its own new-row code when the
''' new (*) row is entered and again as each cell edit in that row ends: it adds the row twice,
''' commits it blank or throws. On Mono, entering the * row adds the row through the BindingSource
''' instead, and the grid's new-row code stays off (AllowNew) until that row is stored or dropped.
''' </summary>
Friend Class GridNewRow
    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private WithEvents Grid As DataGridView
    Private WithEvents Source As BindingSource
    Private Adding As Boolean

    Friend Sub New(ByVal xGrid As DataGridView, ByVal xSource As BindingSource)
        Grid = xGrid
        Source = xSource
    End Sub

    Private Sub Grid_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.RowEnter
        ' The * row comes after the bound rows.
        If Not OnMono OrElse Adding OrElse e.RowIndex < Source.Count Then Exit Sub
        Source.AddNew()
        SetAllowNew(False)
        Adding = True
        Grid.CurrentCell = Grid(e.ColumnIndex, Source.Count - 1)
        ' The old * row stays hidden until the grid is bound anew.
        Grid.Rows(Grid.Rows.Count - 1).Visible = False
    End Sub

    ''' <summary>
    ''' AllowNew is set without the list reset it raises, which would rebuild the grid inside its own
    ''' event.
    ''' </summary>
    Private Sub SetAllowNew(ByVal xValue As Boolean)
        Source.RaiseListChangedEvents = False
        If xValue Then Source.ResetAllowNew() Else Source.AllowNew = False
        Source.RaiseListChangedEvents = True
    End Sub

    Private Function PendingRow() As DataRowView
        Dim row As DataRowView = TryCast(Source.Current, DataRowView)
        If row IsNot Nothing AndAlso row.IsNew Then Return row
        Return Nothing
    End Function

    Private Shared Function IsBlank(ByVal row As DataRowView) As Boolean
        For Each col As DataColumn In row.Row.Table.Columns
            If Not col.AutoIncrement AndAlso Not Object.Equals(row(col.ColumnName), col.DefaultValue) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Ends the edit as a Save does: the row being added is committed, or dropped when nothing was
    ''' typed into it.
    ''' </summary>
    Friend Sub EndEdit()
        Dim row As DataRowView = PendingRow()
        If row IsNot Nothing AndAlso IsBlank(row) Then Source.CancelEdit() Else Source.EndEdit()
    End Sub

    ''' <summary>
    ''' Saves as a Save button does: the edit is ended, xUpdate sends the table, and the database's
    ''' refusal is told in place of "Changes saved".
    ''' </summary>
    Friend Sub Save(ByVal xUpdate As Action)
        EndEdit()
        Dim xMessage As String = "Changes saved"
        Try
            xUpdate()
        Catch ex As SqlClient.SqlException
            xMessage = ex.Message
        End Try
        Finish()
        MsgBox(xMessage)
        ' Mono gives the grid no focus back after the message, so the next typing would be lost.
        Grid.Focus()
    End Sub

    ''' <summary>
    ''' Once the added row is stored or dropped, the grid gets its * row back. Binding it anew also
    ''' drops the copy that Mono's grid shows of a committed row.
    ''' </summary>
    Friend Sub Finish()
        If Not Adding OrElse PendingRow() IsNot Nothing Then Exit Sub
        Adding = False
        Dim xPosition As Integer = Source.Position
        SetAllowNew(True)
        Grid.BindingContext = New BindingContext()
        Source.Position = xPosition
    End Sub

    ' Moving to another row commits the added row.
    Private Sub Source_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Source.PositionChanged
        If Adding AndAlso Grid.IsHandleCreated Then Grid.BeginInvoke(New MethodInvoker(AddressOf Finish))
    End Sub

    ' A click on another row while the added row is still blank drops it instead of committing it.
    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Grid.MouseDown
        Dim row As DataRowView = PendingRow()
        If Adding AndAlso row IsNot Nothing AndAlso IsBlank(row) AndAlso Grid.HitTest(e.X, e.Y).RowIndex <> Grid.CurrentCellAddress.Y Then
            Source.CancelEdit()
            Finish()
        End If
    End Sub
End Class
