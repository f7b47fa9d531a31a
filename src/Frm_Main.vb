' Updates program files from a database list when Start is clicked. The click handler connects
' through Cls_UP, shows the rows of T_DLLS flagged chekupdate=1 in the grid, clears row colours
' and kills processes named by Rec_Download.ProgramName. DoUpdate then queries the same rows again
' and downloads each file into the application folder, extracting .rar files with rar.exe and .zip
' files with the Windows Shell. Each grid row is coloured by position: yellow while it runs, then
' green or red. This relies on both queries returning rows in the same order.
Imports System.IO
Public Class Frm_Main

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Sub KillProgram()
        Try
            ' GetProcessesByName matches the process name without its ".exe" extension. The first
            ' exception ends the loop, so any processes after it are left running.
            Dim ProcessList As Process() = Process.GetProcessesByName(Rec_Download.ProgramName)
            For Each p As Process In ProcessList
                p.Kill()
            Next
        Catch ex As Exception
            l_error.Text = _LastMessage
        End Try

    End Sub

    Private Sub btn_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Start.Click
        l_ver.Text = My.Application.Info.Version.ToString
        Dim Path As String = My.Application.Info.DirectoryPath
        l_path.Text = Path

        ' If the connection fails, the button stays disabled and nothing is downloaded.
        If Not Cls_UP.Connect Then
            l_error.Text = _LastMessage
            btn_Start.Enabled = False
            Exit Sub
        Else
            ' The Persian aliases only set the grid's column headers. DoUpdate runs its own query
            ' with the raw column names.
            Dim dt As DataTable = Cls_UP.Get_DataTable("select filename as [نام فایل], web_path as [مسیر دانلود], file2download as [فایلی که باید دانلود شود] from T_DLLS where chekupdate=1 ", False, Nothing, True)
            dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            dgv.DataSource = dt
        End If
        btn_Start.Enabled = False
        SetColor()
        KillProgram()
        ' DoUpdate's result is not used. The final message is shown even after an abort.
        If DoUpdate() Then
        End If
        l_error.Text = "دانلود تمام شد.فایل های با رنگ قرمز دانلود نشده است و رنگ سبز با موفقیت دانلود شده است."
        btn_Start.Enabled = True

    End Sub

    Public Sub SetColor()
        For i As Integer = 0 To dgv.Rows.Count - 1
            dgv.Rows(i).DefaultCellStyle.BackColor = Color.White
        Next
    End Sub

    Public Function ExtractFile(ByVal pFilename As String) As Boolean
        Try
            ' The call waits until rar.exe exits. "e" extracts without stored paths and "-o+"
            ' overwrites existing files. Quotes are removed so the name cannot break its quoted
            ' argument. Only an exception while launching rar.exe returns False.
            Shell("rar.exe e -o+ """ & pFilename.Replace("""", "") & """ """ & My.Application.Info.DirectoryPath & "\""", AppWinStyle.NormalFocus, True)

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function


    Dim Rec_Download As STRU_DOWNLOAD = New STRU_DOWNLOAD
    Private _LastMessage As String = ""


    Public Function DoUpdate() As Boolean
        Dim Path As String = My.Application.Info.DirectoryPath
        l_path.Text = Path
        Dim LineNumber As Integer = 0

        Try
            Dim dt As DataTable = Cls_UP.Get_DataTable("select filename, web_user, web_pass, web_path, file2download from T_DLLS where chekupdate=1 ", False, Nothing, True)
            Dim Url As String
            Dim Filename As String
            Dim web_user As String
            Dim web_pass As String
            For i As Integer = 0 To dt.Rows.Count - 1
                Url = dt.Rows(i)("web_path").ToString & dt.Rows(i)("file2download").ToString
                web_user = dt.Rows(i)("web_user").ToString
                web_pass = dt.Rows(i)("web_pass").ToString
                ' Rows with an empty URL are skipped, but LineNumber still advances so it stays
                ' equal to i.
                If Url <> "" Then
                    dgv.Rows(LineNumber).DefaultCellStyle.BackColor = Color.Yellow
                    Try
                        ' Errors from scrolling are ignored so they cannot mark the row as failed.
                        dgv.FirstDisplayedScrollingRowIndex = LineNumber
                    Catch ex As Exception
                    End Try

                    Filename = Path & "\" & dt.Rows(i)("file2download").ToString()
                    l_error.Text = "Downloading : " & Filename
                    Try
                        ' A file2download such as "..\x.dll" resolves outside the folder and marks
                        ' the row red.
                        If Not IsInsideFolder(Filename, Path) Then
                            Throw New IOException(Filename)
                        End If
                        ' The arguments show a progress UI, give a 100 ms connection timeout and
                        ' overwrite existing files. A user cancel throws, so the row turns red.
                        My.Computer.Network.DownloadFile(Url, Filename, web_user, web_pass, True, 100, True, FileIO.UICancelOption.ThrowException)
                        If System.IO.Path.GetExtension(Filename.ToLower) = ".rar" Then
                            If Not ExtractFile(Filename.ToLower) Then Throw New IOException(Filename)
                        End If
                        If System.IO.Path.GetExtension(Filename.ToLower) = ".zip" Then
                            If Not UnZip(Filename.ToLower, My.Application.Info.DirectoryPath) Then Throw New IOException(Filename)

                        End If
                        dgv.Rows(LineNumber).DefaultCellStyle.BackColor = Color.LightGreen
                    Catch ex As Exception
                        dgv.Rows(LineNumber).DefaultCellStyle.BackColor = Color.Red
                    End Try
                End If
                LineNumber += 1
            Next
        Catch ex As Exception
            If LineNumber < dgv.Rows.Count Then dgv.Rows(LineNumber).DefaultCellStyle.BackColor = Color.Red
            MessageBox.Show("دانلود قطع شد" & vbCr & ex.Message, "Aborted", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return False
        End Try
        Return True
    End Function

    Private Function IsInsideFolder(ByVal pFile As String, ByVal pFolder As String) As Boolean
        Dim baseFull As String = System.IO.Path.GetFullPath(pFolder)
        ' The trailing separator stops "C:\app" from matching a file under "C:\app2\".
        If Not baseFull.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
            baseFull &= System.IO.Path.DirectorySeparatorChar
        End If
        Return System.IO.Path.GetFullPath(pFile).StartsWith(baseFull, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function UnZip(ByVal inputZip As String, ByVal outputFolder As String) As Boolean
        Dim FilesInZip As Object, newFolder As Object
        Try
            Dim Shell As Object = CreateObject("Shell.Application")
            ' The folder is created first because Shell NameSpace needs an existing folder for
            ' CopyHere.
            Directory.CreateDirectory(outputFolder)
            newFolder = Shell.NameSpace(outputFolder)
            FilesInZip = Shell.NameSpace(inputZip)
            ' Flag 16 answers "Yes to All" to any overwrite prompts.
            newFolder.CopyHere(FilesInZip.Items, 16)
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    Private SQL_CONNECTION As SqlClient.SqlConnection
    Private CONNECTION_STRING As String

End Class
