' Lists the .zip files in the configured claim folder, lets the user drag chosen ones into a
' second list, then sends each one to FTP and moves it to the backup folder. The strItem field
' carries the dragged path from the mouse-down handler to the drop handler. After sending, both
' lists are rebuilt from disk.
Imports System.IO

Public Class frmStartClaimOutput
    ''' <summary>
    ''' The drop handler adds this field, not the dragged data, so it must be set by
    ''' ListBox1_MouseDown first.
    ''' </summary>
    Public strItem As String
#Region "Setup the form-Load the listbox1"
    Private Sub frmMove2FTP_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadListBox1()
    End Sub

    Private Sub LoadListBox1()
        Dim strDir As String = ""
        Dim dirInfo As New DirectoryInfo(My.Settings.strClaimDir)
        Dim fiCollection As FileInfo()
        Dim fi As FileInfo

        ' Only files directly in the folder are listed, by full path, so later steps can move
        ' them.
        fiCollection = dirInfo.GetFiles("*.zip")
        For Each fi In fiCollection
            ListBox1.Items.Add(fi.FullName)
        Next

    End Sub
#End Region
#Region "Mouse down on the listbox1-this is the source of the drag and drop"
    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown
        Dim itemIndex As Integer = ListBox1.IndexFromPoint(e.X, e.Y)
        ' Pressing on empty space gives NoMatches, so no drag starts.
        If itemIndex = ListBox.NoMatches Then Exit Sub
        strItem = ListBox1.Items(itemIndex).ToString
        ListBox1.DoDragDrop(strItem, DragDropEffects.Move)

    End Sub
#End Region
#Region " Drag & Drop into the listbox2"
    Private Sub ListBox2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox2.DragDrop
        ListBox2.Items.Add(strItem)
        ListBox1.Items.Remove(strItem)
    End Sub

    Private Sub ListBox2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox2.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
#End Region

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'CanCEL ALL
        ListBox2.Items.Clear()
        ListBox1.Items.Clear()
        LoadListBox1()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Move files to the FTP site
        Dim strFileName As String = String.Empty
        If ListBox2.Items.Count = 0 Then Exit Sub
        For index = 0 To ListBox2.Items.Count - 1
            strFileName = ListBox2.Items(index).ToString
            ' A failure shows its message and goes on to the next file. That file skips
            ' Move2Backup and stays in the claim folder.
            Try
                FTPChecker.FTPCheckerMainClass.MoveFiletoFTP(strFileName)
                Move2Backup(strFileName)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
        ' Reloading from disk drops files already moved to backup and shows failed ones again.
        Button2_Click(sender, e)

    End Sub
    Public Shared Sub Move2Backup(ByVal xFileName As String)
        Dim strBackup As String = My.Settings.strClaimBackup
        Dim xAr

        ' Splitting on both separators leaves the bare file name as the last element.
        xAr = xFileName.Split("\"c, "/"c)
        ' The backup setting must end with a separator: "C:\Claims\a.zip" with "D:\Bak\" gives
        ' "D:\Bak\a.zip". A file already there makes File.Move throw.
        strBackup = strBackup & xAr(xAr.Length - 1)
        ' If the source file is missing, nothing is moved and no error is raised.
        If IO.File.Exists(xFileName) Then
            IO.File.Move(xFileName, strBackup)
        End If
    End Sub
End Class
