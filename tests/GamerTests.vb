''' <summary>Gamer Terminator mode.</summary>
Public Class GamerTests

    ''' <summary>
    ''' Starts a run and opens Gamer Terminator from Main; the caller owns the returned run and
    ''' disposes it.
    ''' </summary>
    Private Shared Function OpenGamer() As ProgramRun
        Dim app As New ProgramRun()
        app.Ui(Sub() ProgramRun.Click(app.Forms.Main.Gamer_butt))
        Return app
    End Function

    <Fact>
    Sub HoursBoxTakesWholeHoursOnly()
        Using app = OpenGamer()
            Dim gamer = app.Ui(Function() app.Forms.Gamer)
            ' Raises KeyPress on the hours box and returns Handled, which is True when the box
            ' rejects the key.
            Dim typed = Function(c As Char) app.Ui(Function()
                                                       Dim e As New KeyPressEventArgs(c)
                                                       ProgramRun.Raise(gamer.numbox, "OnKeyPress", e)
                                                       Return e.Handled
                                                   End Function)
            Assert.True(typed("a"c))
            Assert.False(typed("5"c))
            ' Backspace (character 8) must stay accepted so the box can still be edited.
            Assert.False(typed(ChrW(8)))
            ' Empty or non-numeric text is replaced by 0, and Back does not take the value below
            ' 0.
            app.Ui(Sub() gamer.numbox.Text = "")
            Assert.Equal("0", app.Ui(Function() gamer.numbox.Text))
            app.Ui(Sub() gamer.numbox.Text = "abc")
            Assert.Equal("0", app.Ui(Function() gamer.numbox.Text))
            app.Ui(Sub() ProgramRun.Click(gamer.backbutt))
            Assert.Equal("0", app.Ui(Function() gamer.numbox.Text))
            ' The box rereads its text as a number, so 007 becomes 7, and Next then adds one hour
            ' to give 8.
            app.Ui(Sub() gamer.numbox.Text = "007")
            Assert.Equal("7", app.Ui(Function() gamer.numbox.Text))
            app.Ui(Sub() ProgramRun.Click(gamer.nextbutt))
            Assert.Equal("8", app.Ui(Function() gamer.numbox.Text))
        End Using
    End Sub

    <Fact>
    Sub ThisModeThenShutdownWritesRunEntryAndRestoreFilesAndEndsTheProgram()
        Using app = OpenGamer()
            ' Ticking this-mode writes the program's path to the user's Run key.
            app.Ui(Sub() ProgramRun.Click(app.Forms.Gamer.thismodecheckbox))
            Assert.Equal(Application.ExecutablePath, ProgramRun.RunEntry())
            app.Ui(Sub()
                       app.Forms.Gamer.numbox.Text = "2"
                       ProgramRun.Click(app.Forms.Gamer.activatebutt)
                   End Sub)
            ' Two hours give 7200 s. The shutdown command runs at activation, not at the
            ' countdown's end.
            Assert.Equal("-s -t 7200: power off in 7200 s", ProgramRun.Log(1).Single())
            ' Joins the contents of the four restore files in the order mode, startup, action,
            ' time; StartTests feeds these same files back in at start.
            Assert.Equal("gamer non shutdown 0", String.Join(" ", {"mode", "startup", "action", "time"}.Select(Function(n) ProgramRun.TempFile("ASG2_" & n & ".txt"))))
            Assert.False(app.Ui(Function() app.Forms.Gamer.Visible))
            ' Speeding up the timer lets the countdown finish; after a shutdown countdown the
            ' whole run's thread must end.
            app.Ui(Sub() app.Forms.Gamer.counter.Interval = 1)
            ProgramRun.Wait(Function() app.Ended)
        End Using
    End Sub

    <Fact>
    Sub LogOffRunsNothingUntilTheEndThenLogsOffAndShowsGamer()
        Using app = OpenGamer()
            app.Ui(Sub()
                       ProgramRun.Click(app.Forms.Gamer.logoffbutt)
                       ProgramRun.Click(app.Forms.Gamer.activatebutt)
                   End Sub)
            ' Log-off is saved as the action but, unlike shutdown, runs no command until the
            ' countdown reaches zero.
            Assert.Equal("logoff", ProgramRun.TempFile("ASG2_action.txt"))
            Assert.False(app.Ui(Function() app.Forms.Gamer.Visible))
            Assert.False(File.Exists(ProgramRun.ShutdownLog))
            app.Ui(Sub() app.Forms.Gamer.counter.Interval = 1)
            Assert.Equal("/l /f: log off", ProgramRun.Log(1).Single())
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.Gamer.Visible))
        End Using
    End Sub

    <Fact>
    Sub ActivateWithNoChoiceOrZeroHoursAsks()
        Using app = OpenGamer()
            app.Ui(Sub() ProgramRun.Click(app.Forms.Gamer.shutdownbutt))
            Assert.Equal("Please select Shutdown or Log Off", app.Answer(Sub() ProgramRun.Click(app.Forms.Gamer.activatebutt)))
            Assert.True(app.Ui(Function() app.Forms.Gamer.Visible))
            app.Ui(Sub()
                       ProgramRun.Click(app.Forms.Gamer.logoffbutt)
                       ' Back at zero hours leaves 0, so the next activation hits the range check
                       ' of 1 to 596 hours.
                       ProgramRun.Click(app.Forms.Gamer.backbutt)
                   End Sub)
            Assert.Equal("Please set from 1 to 596 hours", app.Answer(Sub() ProgramRun.Click(app.Forms.Gamer.activatebutt)))
            Assert.True(app.Ui(Function() app.Forms.Gamer.Visible))
            ' Neither refused activation may run a command.
            Assert.False(File.Exists(ProgramRun.ShutdownLog))
        End Using
    End Sub
End Class
