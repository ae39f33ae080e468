''' <summary>
''' Shared test helpers: SQL on the program's two databases (values as @p0, @p1, …) and a signed-in
''' user, as LoginForm1 sets it.
''' </summary>
Public Module TestSetup
    Private loaded As Boolean

    ''' <summary>Every test class calls this first: it gives My.Settings the .config's values, as the program's start does.</summary>
    Public Sub Init()
        If loaded Then Return
        RenleFen.My.MyApplication.LoadUserSettings()
        loaded = True
    End Sub

    Public ReadOnly Property ConSTR As String
        Get
            Return RenleFen.My.MySettings.Default.conSTR
        End Get
    End Property

    Public ReadOnly Property ConClaims As String
        Get
            Return RenleFen.My.MySettings.Default.conClaims
        End Get
    End Property

    Private Function Command(conn As SqlConnection, text As String, args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(text, conn)
        For i = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function Sql(connStr As String, text As String, ParamArray args() As Object) As Integer
        Using conn As New SqlConnection(connStr)
            conn.Open()
            Return Command(conn, text, args).ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(connStr As String, text As String, ParamArray args() As Object) As Object
        Using conn As New SqlConnection(connStr)
            conn.Open()
            Return Command(conn, text, args).ExecuteScalar()
        End Using
    End Function

    Public Function Table(connStr As String, text As String, ParamArray args() As Object) As DataTable
        Using conn As New SqlConnection(connStr)
            Dim dt As New DataTable
            Call New SqlDataAdapter(Command(conn, text, args)).Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>Signs in a user of the Users table, as LoginForm1's OK does.</summary>
    Public Sub SignIn(name As String, pwd As String)
        Threading.Thread.CurrentPrincipal = New iToothSharedCode.iTooth_Principal(ConSTR, name, pwd)
    End Sub
End Module
