' Stand-in for the maker's FTPChecker settings form: edits tblFTPDetails (conSTR).
Namespace FTPChecker
    Public Class FTPParamaters
        Private ds As New DataSet
        Private da As SqlDataAdapter

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub FTPParamaters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            da = New SqlDataAdapter("Select * from tblFTPDetails", GetSetting("conSTR"))
            Dim cb As New SqlCommandBuilder(da)
            da.Fill(ds, "FTPDetails")
            DataGridView1.DataSource = ds.Tables("FTPDetails")
        End Sub

        Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
            Me.Validate()
            Me.BindingContext(ds.Tables("FTPDetails")).EndCurrentEdit()
            da.Update(ds, "FTPDetails")
            MsgBox("FTP settings saved")
        End Sub
    End Class
End Namespace
