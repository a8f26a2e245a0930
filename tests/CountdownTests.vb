''' <summary>The countdown window (NormalCancel).</summary>
Public Class CountdownTests

    ''' <summary>
    ''' Opens Normal and picks a mode by finding its "&lt;mode&gt;butt" button; shutdown is the
    ''' default and needs no click. It then sets the time and activates. The returned time lets a
    ''' caller measure how long the countdown has run.
    ''' </summary>
    Private Shared Function Activate(app As ProgramRun, mode As String, hours As String, minutes As String) As DateTime
        app.Ui(Sub()
                   ProgramRun.Click(app.Forms.Main.normal_butt)
                   If mode <> "shutdown" Then ProgramRun.Click(app.Forms.normal.Controls.Find(mode & "butt", True).Single())
                   app.Forms.normal.hrbox.Text = hours
                   app.Forms.normal.minbox.Text = minutes
                   ProgramRun.Click(app.Forms.normal.activatebutt)
               End Sub)
        Return DateTime.Now
    End Function

    <Fact>
    Sub TrayIconShowsTheCountdownWhichBorrowsAcrossHoursAndMinutes()
        Using app As New ProgramRun()
            Dim activated = Activate(app, "shutdown", "1", "0")
            ' The tray icon has no control to click, so its private double-click handler is
            ' invoked by reflection.
            app.Ui(Sub() app.Forms.normal.GetType().GetMethod("Con_MouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app.Forms.normal, {app.Forms.normal.Con, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)}))
            Assert.True(app.Ui(Function() app.Forms.NormalCancel.Visible))
            Assert.False(app.Ui(Function() app.Forms.normal.Con.Visible))
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.NormalCancel.hrlab.Text = "0"))
            ' One hour counts down to 0:59:58 or 0:59:59 by now, with minutes and seconds
            ' borrowing from the unit above. The pattern allows one tick of drift.
            Assert.Matches("^59:5[89]$", app.Ui(Function() app.Forms.NormalCancel.minlab.Text & ":" & app.Forms.NormalCancel.seclab.Text))
            app.Ui(Sub() ProgramRun.Click(app.Forms.NormalCancel.hidebutt))
            Assert.False(app.Ui(Function() app.Forms.NormalCancel.Visible))
            Assert.True(app.Ui(Function() app.Forms.normal.Con.Visible))
            ' The hotkey hint hides on its own. The elapsed range of 4.5 to 7 s since activation
            ' bounds when that happens.
            ProgramRun.Wait(Function() Not app.Ui(Function() app.Forms.hotkey_cancel.Visible))
            Assert.InRange((DateTime.Now - activated).TotalSeconds, 4.5, 7)
        End Using
    End Sub

    <Fact>
    Sub LogOffAtZeroLogsOffAndShowsNormalAgain()
        Using app As New ProgramRun()
            Activate(app, "logoff", "0", "1")
            ' A 1 ms interval runs the one-minute countdown to zero within moments, so the end
            ' action fires during the test.
            app.Ui(Sub() app.Forms.NormalCancel.counter.Interval = 1)
            Assert.Equal("/l /f: log off", ProgramRun.Log(1).Single())
            Assert.True(app.Ui(Function() app.Forms.normal.Visible))
        End Using
    End Sub
End Class
