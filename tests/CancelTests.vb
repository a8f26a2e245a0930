''' <summary>Cancelling an activated shutdown, by the Deactivate button or by Alt+L.</summary>
Public Class CancelTests

    ''' <summary>
    ''' Opens Normal mode and activates it with the default time. The first log line is then a
    ''' shutdown of 3600 s (one hour), and the countdown timer is running before any cancel is
    ''' tried.
    ''' </summary>
    Private Shared Sub ActivateNormalShutdown(app As ProgramRun)
        app.Ui(Sub() ProgramRun.Click(app.Forms.Main.normal_butt))
        app.Ui(Sub() ProgramRun.Click(app.Forms.normal.activatebutt))
        Assert.StartsWith("-s -t 3600", ProgramRun.Log(1).Single())
        Assert.True(app.Ui(Function() app.Forms.NormalCancel.counter.Enabled))
    End Sub

    ''' <summary>
    ''' Checks everything a cancel must leave behind: the confirmation text, an abort as the log's
    ''' second line after the shutdown, the timer stopped, the labels reset to 0:0:0, and Normal
    ''' shown in place of the countdown window.
    ''' </summary>
    Private Shared Sub AssertCancelled(app As ProgramRun, message As String)
        Assert.Equal("Activation has been cancelled", message)
        Assert.Equal("-a: abort", ProgramRun.Log(2)(1))
        ProgramRun.Wait(Function() Not app.Ui(Function() app.Forms.NormalCancel.counter.Enabled))
        Assert.Equal("0:0:0", app.Ui(Function() app.Forms.NormalCancel.hrlab.Text & ":" & app.Forms.NormalCancel.minlab.Text & ":" & app.Forms.NormalCancel.seclab.Text))
        Assert.True(app.Ui(Function() app.Forms.normal.Visible))
        Assert.False(app.Ui(Function() app.Forms.NormalCancel.Visible))
    End Sub

    <Fact>
    Sub DeactivateButtonCancels()
        Using app As New ProgramRun()
            ActivateNormalShutdown(app)
            AssertCancelled(app, app.Answer(Sub() ProgramRun.Click(app.Forms.NormalCancel.deactivatebutt)))
        End Using
    End Sub

    <Fact>
    Sub CancellingALogOffCountdownDoesNotLogOff()
        Using app As New ProgramRun()
            app.Ui(Sub()
                       ProgramRun.Click(app.Forms.Main.normal_butt)
                       ProgramRun.Click(app.Forms.normal.logoffbutt)
                       ProgramRun.Click(app.Forms.normal.activatebutt)
                   End Sub)
            ' Waiting until the seconds label reads 59 proves the countdown ticked at least once
            ' before the cancel.
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.NormalCancel.seclab.Text = "59"))
            Assert.Equal("Activation has been cancelled", app.Answer(Sub() ProgramRun.Click(app.Forms.NormalCancel.deactivatebutt)))
            ' A log-off runs no command until its countdown ends, so this pause gives a log-off
            ' that was not stopped time to show up. The log must then hold only the abort.
            Threading.Thread.Sleep(500)
            Assert.Equal({"-a: abort"}, ProgramRun.Log(1))
        End Using
    End Sub

    <Fact>
    Sub AltLHotkeyCancels()
        Using app As New ProgramRun()
            ActivateNormalShutdown(app)
            ' Sends a real Alt+L key press from outside the process, so the global hotkey is
            ' exercised rather than a control event.
            AssertCancelled(app, app.Answer(Sub() Process.Start("xdotool", "key alt+l").WaitForExit()))
        End Using
    End Sub

    <Fact>
    Sub AltLHotkeyCancelsGamerAndShowsItAgain()
        Using app As New ProgramRun()
            app.Ui(Sub()
                       ProgramRun.Click(app.Forms.Main.normal_butt)
                       ProgramRun.Click(app.Forms.normal.menubutt)
                       ProgramRun.Click(app.Forms.Main.Gamer_butt)
                       ProgramRun.Click(app.Forms.Gamer.activatebutt)
                   End Sub)
            Assert.True(app.Ui(Function() app.Forms.Gamer.counter.Enabled))
            Assert.Equal("Activation has been cancelled", app.Answer(Sub() Process.Start("xdotool", "key alt+l").WaitForExit()))
            ' In Gamer mode the cancel brings Gamer back, not Normal, with Gamer's own timer
            ' stopped.
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.Gamer.Visible And Not app.Forms.Gamer.counter.Enabled))
            Assert.False(app.Ui(Function() app.Forms.normal.Visible))
        End Using
    End Sub
End Class
