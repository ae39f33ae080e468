''' <summary>
''' Shared mail values: the test mail dialog and the confirmation mails set them before SendAuthMail reads them.
''' </summary>
Public Module TestEmailVariable
    Public xType As Integer
    Public xBody As String
    Public xTo As String
    Public xCC As String
End Module
