''' <summary>The Settings window.</summary>
Public Class SettingsTests

    ''' <summary>
    ''' Opens Settings through Main's link. The autoUpdate value is saved into the setting before
    ''' the program starts.
    ''' </summary>
    Private Shared Function OpenSettings(Optional autoUpdate As Boolean = False) As ProgramRun
        Dim app As New ProgramRun(autoUpdate)
        app.Ui(Sub() ProgramRun.Follow(app.Forms.Main.settinglink))
        Return app
    End Function

    <Fact>
    Sub StartupBoxesActAsOneChoice()
        Using app = OpenSettings()
            Dim setting = app.Ui(Function() app.Forms.setting)
            ' Lists the names of the ticked start-up boxes in a fixed order. A single name after
            ' each click shows the boxes act as one choice.
            Dim checkedBoxes = Function() app.Ui(Function() String.Join(",", {setting.main_check, setting.gamer_check, setting.normal_check, setting.nuclear_check}.Where(Function(c) c.Checked).Select(Function(c) c.Name)))
            app.Ui(Sub() ProgramRun.Click(setting.normal_check))
            Assert.Equal("normal_check", checkedBoxes())
            Assert.Equal("normal", ProgramRun.TempFile("ASG2_mode.txt"))
            Assert.Equal(Application.ExecutablePath, ProgramRun.RunEntry())
            app.Ui(Sub() ProgramRun.Click(setting.nuclear_check))
            Assert.Equal("nuclear_check", checkedBoxes())
            Assert.Equal("nuclear", ProgramRun.TempFile("ASG2_mode.txt"))
            ' Clicking the ticked box again clears all of them, saves non as the mode and empties
            ' the Run entry.
            app.Ui(Sub() ProgramRun.Click(setting.nuclear_check))
            Assert.Equal("", checkedBoxes())
            Assert.Equal("non", ProgramRun.TempFile("ASG2_mode.txt"))
            Assert.Equal("", ProgramRun.RunEntry())
        End Using
    End Sub

    <Fact>
    Sub AutoUpdateBoxSavesTheSetting()
        Using app = OpenSettings(autoUpdate:=False)
            Assert.False(app.Ui(Function() app.Forms.setting.updatecheck.Checked))
            app.Ui(Sub() ProgramRun.Click(app.Forms.setting.updatecheck))
            ' The setting is stored as the text of a Boolean.
            Assert.Equal("True", Automatic_Shutdown_N.My.MySettings.Default.auto_update)
        End Using
    End Sub
End Class
