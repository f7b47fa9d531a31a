' Drives Frm_Main end to end under xUnit, with parallel runs turned off because the tests share
' My.MySettings, the PATH variable, the current folder, the files in the program folder and
' processes named QUANETIA. The shared constructor loads the service address once, before any
' test. Most tests then open the form through OpenAndClick and check the grid's rows and colours,
' the status label and the files written. StartQUANETIA supplies a running process for the form to
' close. The tests that change PATH or the address put them back in a Finally.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    ''' <summary>
    ''' Key of the setting that holds the service URL; the last test overwrites it and restores it
    ''' afterwards.
    ''' </summary>
    Private Const Address As String = "Update_WebReference_WS_DRAVADEX_QUANETIA"
    ''' <summary>
    ''' Text l_error shows once a run has gone through the listed rows: expected after a normal
    ''' click, and expected to be absent when the service cannot be reached.
    ''' </summary>
    Private Const ClosingMessage As String = "دانلود تمام شد.فایل های با رنگ قرمز دانلود نشده است و رنگ سبز با موفقیت دانلود شده است."

    Private Shared ReadOnly ProgramFolder As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' Four folders up from the test output folder into stubs/files, the copies the downloaded
    ''' files are compared byte for byte against.
    ''' </summary>
    Private Shared ReadOnly Served As String = Path.Combine(ProgramFolder, "..", "..", "..", "..", "stubs", "files")

    Shared Sub New()
        'Mono's settings provider reads no config of the tests' AppDomain: hand it the address of src/app.config
        Dim section As ClientSettingsSection = CType(ConfigurationManager.GetSection("applicationSettings/Update_QUANETIA.My.MySettings"), ClientSettingsSection)
        ' If the section or the setting is missing, this line throws, so the type cannot
        ' initialize and every test in the class fails.
        My.MySettings.Default(Address) = section.Settings.Get(Address).Value.ValueXml.InnerText
    End Sub

    Private Shared Function StartQUANETIA() As Process
        Dim quanetia As String = Path.Combine(Path.GetTempPath(), "QUANETIA")
        ' Overwrites any copy left by an earlier test, so a sleep process is started under the
        ' program name the updater looks for, and it runs for 600 seconds unless something ends
        ' it.
        File.Copy("/bin/sleep", quanetia, True)
        Return Process.Start(quanetia, "600")
    End Function

    Private Shared Function OpenAndClick() As Frm_Main
        Dim f As New Frm_Main
        f.Show()
        f.btn_Start.PerformClick()
        ' PerformClick runs the click handler at once; DoEvents then lets queued window messages
        ' be handled before the caller asserts. The caller disposes the returned form.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Opens_with_its_icon_and_the_start_button()
        Using f As New Frm_Main
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible)
            Assert.NotNull(f.Icon)
            Assert.True(f.btn_Start.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub A_click_lists_the_rows_marked_for_update()
        Using f As Frm_Main = OpenAndClick()
            Assert.Equal({"نام فایل", "مسیر دانلود", "فایلی که باید دانلود شود"}, f.dgv.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
            ' Seven rows in this order; rows 5 and 6, the zip and rar archives, are the ones the
            ' PATH test checks.
            Assert.Equal({"readme", "settings", "missing", "wrong password", "outside", "zip archive", "rar archive"}, f.dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString))
            Assert.Equal(ClosingMessage, f.l_error.Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_click_closes_QUANETIA_and_downloads_the_listed_files()
        Dim running As Process = StartQUANETIA()
        ' Clears earlier results so that files present afterwards were written by this run,
        ' including a path one folder above the program folder, which must stay absent.
        For Each name As String In {"readme.txt", "settings.ini", "private.txt", "outside.txt", Path.Combine("..", "outside.txt")}
            File.Delete(Path.Combine(ProgramFolder, name))
        Next
        Try
            Using f As Frm_Main = OpenAndClick()
                Assert.True(running.WaitForExit(5000))
                ' Green rows are readme, settings and both archives; missing, wrong password and
                ' outside end red.
                Assert.Equal({Color.LightGreen, Color.LightGreen, Color.Red, Color.Red, Color.Red, Color.LightGreen, Color.LightGreen}, f.dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.DefaultCellStyle.BackColor))
                For Each name As String In {"readme.txt", "settings.ini"}
                    Assert.Equal(File.ReadAllBytes(Path.Combine(Served, name)), File.ReadAllBytes(Path.Combine(ProgramFolder, name)))
                Next
                For Each name As String In {"missing.txt", "private.txt", "outside.txt", Path.Combine("..", "outside.txt")}
                    Assert.False(File.Exists(Path.Combine(ProgramFolder, name)), name)
                Next
            End Using
        Finally
            ' Kills the sleep process only if the form did not close it, so it does not outlive
            ' the test.
            If Not running.HasExited Then running.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub A_click_unpacks_the_downloaded_zip_and_rar_into_the_program_folder()
        Dim unpacked As New Dictionary(Of String, String) From {
            {"zip_first.txt", "zip: first file"},
            {Path.Combine("docs", "zip_guide.txt"), "zip: a file in a subfolder"},
            {"rar_first.txt", "rar: first file"},
            {"rar_second.txt", "rar: second file, from a folder of the archive"}}
        For Each name As String In unpacked.Keys
            File.Delete(Path.Combine(ProgramFolder, name))
        Next
        'Started from another folder, the program still unpacks into its own
        Environment.CurrentDirectory = Path.GetTempPath()
        Using f As Frm_Main = OpenAndClick()
            For Each entry As KeyValuePair(Of String, String) In unpacked
                ' Each unpacked file must hold its text followed by a single line feed.
                Assert.Equal(entry.Value & vbLf, File.ReadAllText(Path.Combine(ProgramFolder, entry.Key)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Without_rar_the_rar_row_turns_red()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Rebuilds PATH with ":" as separator, leaving out every folder that holds rar.exe, so
        ' only the rar row can fail; the zip row must stay green.
        Environment.SetEnvironmentVariable("PATH", String.Join(":", searchPath.Split(":"c).Where(Function(d) Not File.Exists(Path.Combine(d, "rar.exe")))))
        Try
            Using f As Frm_Main = OpenAndClick()
                Assert.Equal(Color.LightGreen, f.dgv.Rows(5).DefaultCellStyle.BackColor)
                Assert.Equal(Color.Red, f.dgv.Rows(6).DefaultCellStyle.BackColor)
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
    End Sub

    <Fact>
    Public Sub An_update_that_breaks_off_on_an_empty_list_says_so()
        ' The timer checks every 100 ms for an open form titled Aborted and closes it, so DoUpdate
        ' can return while the test waits on it; shown records that such a form appeared.
        Using f As New Frm_Main, closer As New Timer With {.Interval = 100}
            Dim shown As String = Nothing
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Text = "Aborted").ToList
                                            shown = box.Text
                                            box.Close()
                                        Next
                                    End Sub
            f.Show()
            closer.Start()
            ' Connect must create the shared client first. Otherwise Get_DataTable would fail on a
            ' null client and quietly return an empty table.
            Assert.True(Cls_UP.Connect)
            Assert.False(f.DoUpdate())
            Assert.Equal("Aborted", shown)
        End Using
    End Sub

    <Fact>
    Public Sub Without_the_service_the_click_stops_before_closing_QUANETIA()
        Dim settings As My.MySettings = My.MySettings.Default
        Dim configured As String = settings(Address)
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        ' Binding to port 0 lets the system pick a free port. Stopping the listener leaves nothing
        ' listening there, so the URL below points at a closed port and Connect fails.
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        settings(Address) = "http://127.0.0.1:" & port & "/webservice_dravadex/ws_dravadex_quanetia.asmx"
        Dim running As Process = StartQUANETIA()
        Try
            Assert.False(Cls_UP.Connect)
            Using f As Frm_Main = OpenAndClick()
                ' A full second without exit shows the form did not close QUANETIA when it could
                ' not reach the service.
                Assert.False(running.WaitForExit(1000))
                Assert.Equal(0, f.dgv.Rows.Count)
                Assert.NotEqual(ClosingMessage, f.l_error.Text)
                Assert.False(f.btn_Start.Enabled)
            End Using
        Finally
            ' Restores the configured address for the tests that run after this one in the same
            ' process.
            settings(Address) = configured
            If Not running.HasExited Then running.Kill()
        End Try
    End Sub

End Class
