' Stand-in for the maker's FTPChecker library, written from the program's calls: FTP download and upload
' with FtpWebRequest to the server of tblFTPDetails (conSTR), the BHF practice import into tblMHCP (conClaims)
' and the FTP log (strLogFileFolder & "FTPLog.txt").
Namespace FTPChecker

    Public Class FTPCheckerMainClass
        ''' <summary>
        ''' BHF practice file: one practice a line, fields separated by "|" in this order.
        ''' </summary>
        Private Shared ReadOnly BHFColumns() As String = {"nPracNo", "nGrpPracNo", "FK_Values_Dicipline", "tTitle", "tInitials", "tSurname", "tPracticeName", "tStatus",
                                                          "tPayStatus", "tPosAd1", "tPosAd2", "tPosAd3", "tPosAd4", "tPosCode"}

        Private Shared Function GetFTPDetails(ByVal xType As String) As DataRow
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("Select * from tblFTPDetails where Type = @Type", GetSetting("conSTR"))
            da.SelectCommand.Parameters.AddWithValue("@Type", xType)
            da.Fill(ds, "FTPDetails")
            Return ds.Tables("FTPDetails").Rows(0)
        End Function

        Private Shared Function FTPRequest(ByVal dr As DataRow, ByVal xFolder As String, ByVal xFile As String, ByVal xMethod As String) As FtpWebRequest
            Dim req As FtpWebRequest = WebRequest.Create("ftp://" & dr("FTPServer") & ":" & dr("FTPPort") & "/" & xFolder.Trim("/"c) & "/" & xFile)
            req.Method = xMethod
            req.Credentials = New NetworkCredential(dr("FTPUser").ToString, dr("FTPPassword").ToString)
            Return req
        End Function

        ''' <summary>Downloads the files of the system's FTP folder that are not yet in its save or backup folder.</summary>
        Public Shared Sub ReadFTPDir(ByVal xSystem As String)
            Try
                Dim dr As DataRow = GetFTPDetails(xSystem)
                Dim fileNames As New List(Of String)
                Using sr As New StreamReader(FTPRequest(dr, dr("FTPFolder"), "", WebRequestMethods.Ftp.ListDirectory).GetResponse().GetResponseStream())
                    Do While sr.Peek >= 0
                        fileNames.Add(sr.ReadLine().Split("/"c).Last)
                    Loop
                End Using
                For Each xName As String In fileNames
                    If Not File.Exists(dr("SaveFolder") & xName) And Not File.Exists(dr("BackupFolder") & xName) Then
                        Using resp As WebResponse = FTPRequest(dr, dr("FTPFolder"), xName, WebRequestMethods.Ftp.DownloadFile).GetResponse(), fs As New FileStream(dr("SaveFolder") & xName, FileMode.Create)
                            resp.GetResponseStream().CopyTo(fs)
                        End Using
                        DoLogFileEntry(xName & " downloaded " & Now.ToString("u"), xSystem)
                    End If
                Next
            Catch ex As Exception
                MsgBox("FTP download for " & xSystem & " failed - " & ex.Message)
            End Try
        End Sub

        ''' <summary>Imports the BHF files of the BHF save folder into tblMHCP and moves them to its backup folder.</summary>
        Public Shared Sub ImportBHF()
            Try
                Dim dr As DataRow = GetFTPDetails("BHF")
                Dim strUpdate As String = "Update tblMHCP set " & String.Join(", ", BHFColumns.Skip(1).Select(Function(c) c & " = @" & c)) & " where nPracNo = @nPracNo"
                Dim strInsert As String = "Insert into tblMHCP (" & String.Join(", ", BHFColumns) & ") Values (@" & String.Join(", @", BHFColumns) & ")"
                Using cn As New SqlConnection(GetSetting("conClaims"))
                    cn.Open()
                    For Each fi As FileInfo In New DirectoryInfo(dr("SaveFolder")).GetFiles()
                        Dim nCount As Integer = 0
                        For Each xLine As String In File.ReadAllLines(fi.FullName)
                            If xLine.Trim = "" Then Continue For
                            Dim xFields() As String = xLine.Split("|"c)
                            Dim cmd As New SqlCommand(strUpdate, cn)
                            For i As Integer = 0 To BHFColumns.Length - 1
                                cmd.Parameters.AddWithValue("@" & BHFColumns(i), xFields(i).Trim)
                            Next
                            If cmd.ExecuteNonQuery() = 0 Then
                                cmd.CommandText = strInsert
                                cmd.ExecuteNonQuery()
                            End If
                            nCount += 1
                        Next
                        fi.CopyTo(dr("BackupFolder") & fi.Name, True)
                        fi.Delete()
                        DoLogFileEntry(fi.Name & " imported " & nCount & " practices " & Now.ToString("u"), "BHF")
                    Next
                End Using
            Catch ex As Exception
                MsgBox("BHF import failed - " & ex.Message)
            End Try
        End Sub

        ''' <summary>Uploads the file to the Switch row's FTPOutFolder; a failure throws.</summary>
        Public Shared Sub MoveFiletoFTP(ByVal xFile As String)
            Dim dr As DataRow = GetFTPDetails("Switch")
            Dim req As FtpWebRequest = FTPRequest(dr, dr("FTPOutFolder"), xFile.Split("\"c, "/"c).Last, WebRequestMethods.Ftp.UploadFile)
            Dim xBytes() As Byte = File.ReadAllBytes(xFile)
            Using rs As Stream = req.GetRequestStream()
                rs.Write(xBytes, 0, xBytes.Length)
            End Using
            req.GetResponse().Close()
            DoLogFileEntry(xFile & " uploaded " & Now.ToString("u"), "Switch")
        End Sub

        Public Shared Sub DoLogFileEntry(ByVal xText As String, ByVal xType As String)
            File.AppendAllText(GetSetting("strLogFileFolder") & "FTPLog.txt", xType & " - " & xText & vbCrLf)
        End Sub
    End Class

End Namespace
