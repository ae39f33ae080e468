''' <summary>
''' Answers the program's modal dialogs during a test: message boxes take the queued DialogResult
''' (OK/Yes when none is queued) and their text is kept; an input box takes the queued string;
''' a program form shown modally is handed to OnModal.
''' </summary>
Public Module Dialogs
    Public ReadOnly Answers As New Queue(Of Object)
    Public ReadOnly Messages As New List(Of String)
    Public OnModal As Action(Of Form)
    Private WithEvents ticker As Timer

    Public Sub Reset(ParamArray answersInOrder() As Object)
        Answers.Clear()
        Messages.Clear()
        OnModal = Nothing
        For Each a In answersInOrder
            Answers.Enqueue(a)
        Next
        ' The timer is created on the first Reset only and then keeps running for the rest of the
        ' test run. Later Resets just clear the queue, the messages and OnModal. Its Tick fires
        ' every 50 ms while a modal dialog runs its own message loop, which is how dialogs get
        ' answered.
        If ticker Is Nothing Then
            ticker = New Timer With {.Interval = 50}
            ticker.Start()
        End If
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        ' The list is copied first because setting DialogResult closes the form, and that changes
        ' OpenForms while it is being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                ' The message box's text and button style are read from its private fields by
                ' reflection.
                Messages.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim buttons = CType(f.GetType.GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                If Answers.Count > 0 AndAlso TypeOf Answers.Peek Is DialogResult Then
                    f.DialogResult = CType(Answers.Dequeue(), DialogResult)
                Else
                    ' With no DialogResult at the head of the queue, Yes/No boxes get Yes and all
                    ' others get OK. A queued string stays for a later input box.
                    f.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
                End If
            ElseIf f.GetType.Assembly Is GetType(RenleFen.Form1).Assembly Then
                ' Modal forms from the program's own assembly are only handed to OnModal. With
                ' OnModal unset, such a form stays open and is seen again on each tick.
                If OnModal IsNot Nothing Then OnModal(f)
            Else
                ' Any other modal dialog, such as an input box, gets the queued string in its
                ' first text box and is then closed with OK.
                Dim box = AllControls(f).OfType(Of TextBox).FirstOrDefault
                If box IsNot Nothing AndAlso Answers.Count > 0 AndAlso TypeOf Answers.Peek Is String Then box.Text = CStr(Answers.Dequeue())
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Recursive and depth-first, so each control is followed by all of its nested children.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function
End Module
