<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program in-process through StartMain, except for the quit test, which launches the
''' built program as a separate process.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub PasswordDialogOpensTheMainMenuOnlyForTheRightEntry()
        ' menuEnabled starts True and stillOpen starts False. The asserts below can therefore pass
        ' only if the callback really ran and read both values.
        Dim stillOpen As Boolean, menuEnabled As Boolean = True
        Dim main = StartMain(Sub(p)
                                 Enter(p, "wrong")
                                 stillOpen = p.Visible AndAlso Not p.IsDisposed
                                 ' Read after the wrong entry, while the dialog is still up: the
                                 ' main menu must be disabled at that point.
                                 menuEnabled = QUALARA.My.MyProject.Forms.frmMain.Enabled
                                 Enter(p, p.lblRandom.Text)
                             End Sub)
        Assert.True(stillOpen)
        Assert.False(menuEnabled)
        Assert.True(main.Visible)
        Assert.True(main.Enabled)
        Assert.Empty(Application.OpenForms.OfType(Of frmPassword)())
    End Sub

    <Fact>
    Public Sub StartFillsTheSixTablesFromTheShippedData()
        StartMain()
        Dim counts = {"d_Verb", "d_Noun", "d_Adjective", "d_SentenseVerb", "d_SentenseAdjective", "d_SentenseNoun"}.Select(Function(t) ds.Tables(t).Rows.Count)
        ' The counts follow the table order of the line above.
        Assert.Equal({13, 5, 3, 4, 3, 4}, counts)
        Assert.Equal("amō", ds.Tables("d_Verb").Rows(0)("Word1"))
        ' The joins give each word's ID with its sentences, sorted by ID and then sentence.
        Dim adjective = ds.Tables("d_SentenseAdjective").Rows(1)
        Assert.Equal({"2", "Fēlīx quī potuit rērum cognōscere causās.", "物事の原因を知ることのできた者は幸いである。"},
                     adjective.ItemArray.Select(Function(o) o.ToString()))
    End Sub

    <Fact>
    Public Sub AuthorsPasswordIsSavedAndSkipsTheDialogAfterwards()
        Dim settings = QUALARA.My.MySettings.Default
        Dim saved = settings.QUALARAPassword
        Try
            ' Entering "Caesar" stores it in QUALARAPassword. On the next start the dialog never
            ' opens, so the answer callback never runs.
            StartMain(Sub(p) Enter(p, "Caesar"))
            Assert.Equal("Caesar", settings.QUALARAPassword)
            Dim asked = False
            Dim main = StartMain(Sub(p) asked = True)
            Assert.False(asked)
            Assert.True(main.Visible AndAlso main.Enabled)
        Finally
            ' Restores and saves the earlier value so that the stored password does not skip the
            ' dialog in later tests or runs.
            settings.QUALARAPassword = saved
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        ' Runs the built QUALARA.exe under mono from the test output folder. This test needs mono,
        ' xdotool, timeout and an X display.
        Dim psi As New ProcessStartInfo("mono", "QUALARA.exe") With {
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False}
        ' A new random folder is used as HOME, so the program starts with an empty home directory
        ' instead of the user's.
        psi.EnvironmentVariables("HOME") = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Using program = Process.Start(psi)
            Try
                ' Each control is an X window of its own, named by its text.
                Dim quit = Xdotool("search --sync --onlyvisible --name ^Quit$").Split(CChar(vbLf))(0)
                ' Clicks the left button 20 pixels in from that window's top-left corner.
                Xdotool("mousemove --window " & quit & " 20 20 click 1")
                ' Waits up to 20 seconds for the program to exit.
                Assert.True(program.WaitForExit(20000))
            Finally
                ' Kills a program that did not exit, so a failed test leaves no process behind.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Function Xdotool(ByVal args As String) As String
        ' timeout limits each xdotool call to 20 seconds, so a search that never matches cannot
        ' hang the test.
        Dim psi As New ProcessStartInfo("timeout", "20 xdotool " & args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(psi)
            Dim output = p.StandardOutput.ReadToEnd()
            ' Output is read to the end before waiting, because waiting first could block once the
            ' output pipe fills.
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function
End Class
