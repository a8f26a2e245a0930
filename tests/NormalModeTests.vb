''' <summary>Normal mode.</summary>
Public Class NormalModeTests

    ''' <summary>
    ''' Starts a run with Normal mode open; the caller disposes the run.
    ''' </summary>
    Private Shared Function OpenNormal() As ProgramRun
        Dim app As New ProgramRun()
        app.Ui(Sub() ProgramRun.Click(app.Forms.Main.normal_butt))
        Return app
    End Function

    ''' <summary>
    ''' Nothing as the button keeps the default shutdown choice. Nothing as the command marks
    ''' log-off, which runs no command at activation.
    ''' </summary>
    <Theory>
    <InlineData(Nothing, "-s -t 5400: power off in 5400 s")>
    <InlineData("restartbutt", "-r -t 5400: restart in 5400 s")>
    <InlineData("logoffbutt", Nothing)>
    Sub ActivateRunsTheChosenCommandAndStartsTheCountdown(button As String, command As String)
        Using app = OpenNormal()
            app.Ui(Sub()
                       If button IsNot Nothing Then ProgramRun.Click(app.Forms.normal.Controls.Find(button, True).Single())
                       ' With the default hour of 1, thirty minutes make 90 minutes, that is 5400
                       ' s, and the labels start at 1:30.
                       app.Forms.normal.minbox.Text = "30"
                       ProgramRun.Click(app.Forms.normal.activatebutt)
                   End Sub)
            If command Is Nothing Then
                ' Gives a wrongly started command time to write the log before checking that the
                ' log is absent.
                Threading.Thread.Sleep(500)
                Assert.False(File.Exists(ProgramRun.ShutdownLog))
            Else
                Assert.Equal(command, ProgramRun.Log(1).Single())
            End If
            Assert.False(app.Ui(Function() app.Forms.normal.Visible))
            ' After activation Normal hides, while the tray icon and the hotkey hint show.
            Assert.True(app.Ui(Function() app.Forms.normal.Con.Visible))
            Assert.True(app.Ui(Function() app.Forms.hotkey_cancel.Visible))
            Assert.True(app.Ui(Function() app.Forms.NormalCancel.counter.Enabled))
            Assert.Equal("1:30", app.Ui(Function() app.Forms.NormalCancel.hrlab.Text & ":" & app.Forms.NormalCancel.minlab.Text))
        End Using
    End Sub

    <Fact>
    Sub MinutesCarryIntoHoursAndBorrowFromThemButNotBelowZero()
        Using app = OpenNormal()
            Dim time = Function() app.Ui(Function() app.Forms.normal.hrbox.Text & ":" & app.Forms.normal.minbox.Text)
            ' From 1:59, Next carries into the hour to give 2:0 and Back borrows back to 1:59. At
            ' 0:0, Back stays at 0:0.
            app.Ui(Sub() app.Forms.normal.minbox.Text = "59")
            app.Ui(Sub() ProgramRun.Click(app.Forms.normal.nextbutt))
            Assert.Equal("2:0", time())
            app.Ui(Sub() ProgramRun.Click(app.Forms.normal.backbutt))
            Assert.Equal("1:59", time())
            app.Ui(Sub()
                       app.Forms.normal.hrbox.Text = "0"
                       app.Forms.normal.minbox.Text = "0"
                       ProgramRun.Click(app.Forms.normal.backbutt)
                   End Sub)
            Assert.Equal("0:0", time())
        End Using
    End Sub

    <Fact>
    Sub ActivateWithNoNumberOrNothingSelectedAsks()
        Using app = OpenNormal()
            ' The empty hours box is refused first. Clicking Shutdown then unselects the default
            ' choice, so the second activation gets the selection message.
            app.Ui(Sub() app.Forms.normal.hrbox.Text = "")
            Assert.Equal("Please enter the hours and minutes as numbers", app.Answer(Sub() ProgramRun.Click(app.Forms.normal.activatebutt)))
            Assert.True(app.Ui(Function() app.Forms.normal.Visible))
            app.Ui(Sub() app.Forms.normal.hrbox.Text = "1")
            app.Ui(Sub() ProgramRun.Click(app.Forms.normal.shutdownbutt))
            Assert.Equal("Please select Shutdown or Log Off or Restart", app.Answer(Sub() ProgramRun.Click(app.Forms.normal.activatebutt)))
            Assert.True(app.Ui(Function() app.Forms.normal.Visible))
            ' Neither refusal may start the countdown.
            Assert.False(app.Ui(Function() app.Forms.NormalCancel.counter.Enabled))
        End Using
    End Sub
End Class
