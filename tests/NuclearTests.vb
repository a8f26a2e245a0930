''' <summary>Nuclear mode, and the countdown's end in it.</summary>
Public Class NuclearTests

    <Fact>
    Sub ReadyOpensTheSiloThenLaunchShutsDownAndCountsDownToNuclear()
        Using app As New ProgramRun()
            app.Ui(Sub() ProgramRun.Click(app.Forms.Main.Nuclear_Butt))
            ' Ready starts the silo animation; the launch button stays disabled until the silo has
            ' closed to zero height.
            app.Ui(Sub() ProgramRun.Click(app.Forms.nuclear.readybutt))
            Assert.False(app.Ui(Function() app.Forms.nuclear.nukemissile.Enabled))
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.nuclear.nukemissile.Enabled))
            Assert.Equal(0, app.Ui(Function() app.Forms.nuclear.nukesilo.Height))
            ' An empty minutes box is refused and nothing is run.
            app.Ui(Sub() app.Forms.nuclear.minbox.Text = "")
            Assert.Equal("Please enter the hours and minutes as numbers", app.Answer(Sub() ProgramRun.Click(app.Forms.nuclear.nukemissile)))
            Assert.True(app.Ui(Function() app.Forms.nuclear.Visible))
            Assert.False(File.Exists(ProgramRun.ShutdownLog))
            app.Ui(Sub()
                       app.Forms.nuclear.hrbox.Text = "0"
                       app.Forms.nuclear.minbox.Text = "2"
                       ProgramRun.Click(app.Forms.nuclear.nukemissile)
                   End Sub)
            ' Zero hours and two minutes give 120 s.
            Assert.Equal("-s -t 120: power off in 120 s", ProgramRun.Log(1).Single())
            Assert.False(app.Ui(Function() app.Forms.nuclear.Visible))
            Assert.True(app.Ui(Function() app.Forms.hotkey_cancel.Visible))
            Assert.Equal("0:2", app.Ui(Function() app.Forms.NormalCancel.hrlab.Text & ":" & app.Forms.NormalCancel.minlab.Text))
            ' Running the countdown out brings Nuclear back, so a nuclear countdown returns to its
            ' own window and not to Normal.
            app.Ui(Sub() app.Forms.NormalCancel.counter.Interval = 1)
            ProgramRun.Wait(Function() app.Ui(Function() app.Forms.nuclear.Visible))
        End Using
    End Sub
End Class
