Imports System.Reflection

''' <summary>The start, and what Main_Load restores from the temp folder.</summary>
Public Class StartTests

    <Fact>
    Sub MainIsTheMainFormAndLoads()
        Using app As New ProgramRun()
            ' MainForm is not public on the application base class, so it is read by reflection.
            Dim mainForm = app.Ui(Function() GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app.Program))
            Assert.Same(app.Ui(Function() app.Forms.Main), mainForm)
            Assert.True(app.Ui(Function() app.Forms.Main.Visible))
            ' Failure holds any exception that escaped the program's run.
            Assert.Null(app.Failure)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the four ASG2 files that Main_Load reads at start, in the same form Gamer's this-mode
    ''' box saves them.
    ''' </summary>
    Private Shared Sub WriteRestore(mode As String, startup As String, action As String, time As String)
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_mode.txt"), mode)
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_startup.txt"), startup)
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_action.txt"), action)
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_time.txt"), time)
    End Sub

    ''' <summary>
    ''' The third value names the property on the forms collection, fetched with CallByName; note
    ''' that mode gamer maps to window Gamer.
    ''' </summary>
    <Theory>
    <InlineData("normal", "non", "normal")>
    <InlineData("nuclear", "non", "nuclear")>
    <InlineData("gamer", "non", "Gamer")>
    Sub SavedModeOpensItsWindow(mode As String, startup As String, window As String)
        WriteRestore(mode, startup, "shutdown", "0")
        Using app As New ProgramRun()
            ProgramRun.Wait(Function() app.Ui(Function() CType(CallByName(app.Forms, window, CallType.Get), Form).Visible))
            ' A saved Gamer mode also ticks its this-mode box.
            If mode = "gamer" Then Assert.True(app.Ui(Function() app.Forms.Gamer.thismodecheckbox.Checked))
        End Using
    End Sub

    <Fact>
    Sub HauntedGamerRunsShutdownAndHidesMain()
        ' A haunt startup with a saved shutdown runs the command as soon as the program loads and
        ' keeps Main hidden.
        WriteRestore("gamer", "haunt", "shutdown", "7200")
        Using app As New ProgramRun()
            Assert.Equal("-s -t 7200: power off in 7200 s", ProgramRun.Log(1).Single())
            Assert.False(app.Ui(Function() app.Forms.Main.Visible))
        End Using
    End Sub

    <Fact>
    Sub HauntedGamerLogOffLogsOffOnceTheTimeHasPassed()
        ' A saved log-off of 3 waits for its time before running. The 1.5 s lower bound shows it
        ' did not happen at load.
        WriteRestore("gamer", "haunt", "logoff", "3")
        Using app As New ProgramRun()
            Dim loaded = DateTime.Now
            Assert.Equal("/l /f: log off", ProgramRun.Log(1).Single())
            Assert.True((DateTime.Now - loaded).TotalSeconds >= 1.5)
            Assert.False(app.Ui(Function() app.Forms.Main.Visible))
        End Using
    End Sub

    <Fact>
    Sub HauntedGamerLogOffCancelledWithTheHotkeyDoesNotLogOff()
        WriteRestore("gamer", "haunt", "logoff", "5")
        Using app As New ProgramRun()
            ' This haunted countdown runs on Main's own counter.
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.Main.counter.Enabled))
            Assert.Equal("Activation has been cancelled", app.Answer(Sub() Process.Start("xdotool", "key alt+l").WaitForExit()))
            ProgramRun.Wait(Function() Not app.Ui(Function() app.Forms.Main.counter.Enabled))
            ' The pause gives a log-off that was not cancelled time to be logged; the log must
            ' hold only the abort.
            Threading.Thread.Sleep(5000)
            Assert.Equal({"-a: abort"}, ProgramRun.Log(1))
        End Using
    End Sub

    <Fact>
    Sub MainMenuModeChecksGamersMainMenuBox()
        WriteRestore("mainmenu", "non", "shutdown", "0")
        Using app As New ProgramRun()
            ' A saved mainmenu mode stays on Main and ticks Gamer's main-menu box.
            Assert.True(app.Ui(Function() app.Forms.Gamer.mainmenucheckbox.Checked))
            Assert.True(app.Ui(Function() app.Forms.Main.Visible))
        End Using
    End Sub

    <Fact>
    Sub MissingModeFileLeavesMainShown()
        ' Without a mode file, a haunt startup does nothing: Main stays shown and no command runs.
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_startup.txt"), "haunt")
        Using app As New ProgramRun()
            Threading.Thread.Sleep(500)
            Assert.True(app.Ui(Function() app.Forms.Main.Visible))
            Assert.False(File.Exists(ProgramRun.ShutdownLog))
        End Using
    End Sub

    <Fact>
    Sub OtherLanguageLoadsTheNamedFileIntoLangbox()
        ' The langtype file names the language, and the lang file holds the path of that
        ' language's text, which is loaded into Main's langbox.
        Dim langFile = Path.Combine(ProgramRun.Temp, "ASG2_Deutsch.lang")
        File.WriteAllText(langFile, "Herunterfahren")
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_langtype.txt"), "Deutsch")
        File.WriteAllText(Path.Combine(ProgramRun.Temp, "ASG2_lang.txt"), langFile)
        Try
            Using app As New ProgramRun()
                Assert.Equal("Deutsch", Automatic_Shutdown_N.My.MySettings.Default.lang)
                Assert.Equal("Herunterfahren", app.Ui(Function() app.Forms.Main.langbox.Text))
            End Using
        Finally
            ' The language setting persists across runs, so it is reset even when an assert fails.
            Automatic_Shutdown_N.My.MySettings.Default.lang = "English"
        End Try
    End Sub
End Class
