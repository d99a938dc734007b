Imports System.Reflection

''' <summary>The start's checks, in Form1_Load, and the update download that one of them opens.</summary>
Public Class StartTests

    ''' <summary>
    ''' Count.txt is left out of the Site's copy, so the one line the counter holds afterwards can
    ''' only come from this launch: the server appends the uid it is sent and a line feed on each
    ''' call.
    ''' </summary>
    <Fact>
    Sub Start_PassesTheChecks_CountsThisLaunch_AndShowsItsGuid()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                Assert.Empty(boxes.Captions)
                Assert.True(main.Visible)
                ' The third argument rounds both values to two decimals, so 0.996 would pass as
                ' 1.00 while 0.99 would fail.
                Assert.Equal(1.0, main.Opacity, 2)
                Assert.True(Guid.TryParse(main.lbl_guid.Text, Nothing))
                Assert.Equal({"USR-" & main.lbl_guid.Text}, File.ReadAllLines(site.File("count.txt")))
            End Sub)
    End Sub

    <Fact>
    Sub NoConnection_WarnsAndCloses()
        Run(Sub(boxes)
                ' No Site here: FreePort stops its probe listener before returning, so nothing
                ' answers at this address, neither the connection check nor any service file.
                PointSettingsAt("http://127.0.0.1:" & FreePort() & "/")
                Dim main As Form1 = StartedForm1()
                Assert.Equal({"Warning: No Internet Connection"}, boxes.Captions)
                ' Run disposes leftover forms only after the body returns, so IsDisposed here
                ' means the start closed the window itself.
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub Killswitch_Online_WarnsAndClosesWithoutCounting()
        Run(Sub(boxes)
                Dim site As New Site
                File.WriteAllText(site.File("automatic/Killswitch.txt"), "online")
                Dim main As Form1 = StartedForm1()
                Assert.Equal({"Warning: Service unavailable"}, boxes.Captions)
                Assert.True(main.IsDisposed)
                ' The server creates count.txt only when api/count.php is called, so its absence
                ' shows that no count was made.
                Assert.False(File.Exists(site.File("count.txt")))
            End Sub)
    End Sub

    <Theory>
    <InlineData("automatic/Version.txt", "404")>
    <InlineData("count.txt", "500")>
    Sub ServiceFileOrCounterFails_ShowsTheErrorAndCloses(failing As String, status As String)
        ' A folder in the file's place: the server answers a service file with 404, the count with 500.
        Run(Sub(boxes)
                Dim site As New Site
                File.Delete(site.File(failing))
                ' File.Exists is False for a directory, so Version.txt falls through to 404; for
                ' count.txt, File.AppendAllText fails on the directory and Main turns the
                ' exception into 500.
                Directory.CreateDirectory(site.File(failing))
                Dim main As Form1 = StartedForm1()
                Assert.Equal({"Error: Unexpected error"}, boxes.Captions)
                Assert.Contains(status, boxes.Texts(0))
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub NewerVersion_DownloadsTheUpdateToTheDesktop_AndCloses()
        Run(Sub(boxes)
                Dim site As New Site
                File.WriteAllText(site.File("automatic/Version.txt"), "2.0.3")
                Dim download As String = Path.Combine(Microsoft.VisualBasic.FileIO.SpecialDirectories.Desktop, "Theme Manager_Updated.zip")
                ' File.Delete ignores a missing file; clearing it keeps a download from an earlier
                ' run from passing the byte comparison.
                File.Delete(download)
                boxes.Answers("Question: Yes/No") = DialogResult.No
                Dim main As Form1 = StartedForm1()
                ' The message loop has to keep running for timers to tick, such as the one
                ' prepareupdate waits on before it opens UpdateDL.
                Assert.True(PumpUntil(Function() main.IsDisposed))
                Assert.Equal({"Information: Update available", "Information: Successfully updated", "Question: Yes/No"}, boxes.Captions)
                ' FormsSeen is filled by a 50 ms poll, so a form is recorded only if it was open
                ' during at least one tick.
                Assert.Contains("prepareupdate", boxes.FormsSeen)
                Assert.Contains("UpdateDL", boxes.FormsSeen)
                Assert.Equal(File.ReadAllBytes(site.File("direct/Theme Manager v2.zip")), File.ReadAllBytes(download))
                ' Checked before Run's cleanup, so every form, UpdateDL included, must have closed
                ' itself.
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub

    <Fact>
    Sub FailedDownload_ShowsItsError_AndCloses()
        Run(Sub(boxes)
                Dim site As New Site
                File.WriteAllText(site.File("automatic/Version.txt"), "2.0.3")
                ' PointSettingsAt left SkinsUrl at the site's root, so this names a file the
                ' folder lacks and the server answers 404.
                Settings("UpdateUrl") = Settings.SkinsUrl & "direct/missing.zip"
                Dim main As Form1 = StartedForm1()
                Assert.True(PumpUntil(Function() main.IsDisposed))
                Assert.Equal({"Information: Update available", "Unexpected Error - Theme Manager"}, boxes.Captions)
                Assert.Contains("404", boxes.Texts(1))
            End Sub)
    End Sub

End Class
