''' <summary>The windows, their buttons, Main's menu and the Credit window.</summary>
Public Class WindowsTests

    ''' <summary>
    ''' Each row gives Main's button and the matching property on the forms collection.
    ''' </summary>
    <Theory>
    <InlineData("Gamer_butt", "Gamer")>
    <InlineData("normal_butt", "normal")>
    <InlineData("Nuclear_Butt", "nuclear")>
    Sub ModeButtonOpensItsWindowWhoseMenuButtonBringsMainBack(button As String, window As String)
        Using app As New ProgramRun()
            app.Ui(Sub() ProgramRun.Click(app.Forms.Main.Controls.Find(button, True).Single()))
            Dim form = app.Ui(Function() CType(CallByName(app.Forms, window, CallType.Get), Form))
            Assert.True(app.Ui(Function() form.Visible))
            Assert.False(app.Ui(Function() app.Forms.Main.Visible))
            app.Ui(Sub() ProgramRun.Click(form.Controls.Find("menubutt", True).Single()))
            ' Menu disposes the mode window rather than hiding it, so the next opening gets a new
            ' default instance.
            Assert.True(app.Ui(Function() form.IsDisposed))
            Assert.True(app.Ui(Function() app.Forms.Main.Visible))
        End Using
    End Sub

    <Fact>
    Sub MenuButtonOpensTheContextMenuWhoseItemsOpenWindowsAndClose()
        Using app As New ProgramRun()
            ' menubutt shows menu_con. Its items are then clicked with PerformClick, as choosing
            ' them in the menu would.
            app.Ui(Sub() ProgramRun.Click(app.Forms.Main.menubutt))
            Assert.True(app.Ui(Function() app.Forms.Main.menu_con.Visible))
            app.Ui(Sub() app.Forms.Main.Settings_con.PerformClick())
            Assert.True(app.Ui(Function() app.Forms.setting.Visible))
            app.Ui(Sub() app.Forms.Main.ContactUs_con.PerformClick())
            Assert.True(app.Ui(Function() app.Forms.Credit.Visible))
            app.Ui(Sub() app.Forms.Main.Normal_con.PerformClick())
            Assert.True(app.Ui(Function() app.Forms.normal.Visible))
            Assert.False(app.Ui(Function() app.Forms.Main.Visible))
            ' Close from the menu ends the program, so the run's thread stops.
            app.Ui(Sub() app.Forms.Main.Close_con.PerformClick())
            ProgramRun.Wait(Function() app.Ended)
        End Using
    End Sub

    <Fact>
    Sub SettingsCreditButtonShowsTheContactDetailsUntilHidden()
        Using app As New ProgramRun()
            app.Ui(Sub() ProgramRun.Follow(app.Forms.Main.settinglink))
            ' Settings' credit button opens the Credit window, and its Hide button disposes it.
            app.Ui(Sub() ProgramRun.Click(app.Forms.setting.creditbutt))
            Dim credit = app.Ui(Function() app.Forms.Credit)
            Assert.True(app.Ui(Function() credit.Visible))
            Assert.Equal("Call Developer : +00 555 010 000", app.Ui(Function() credit.calldes.Text))
            app.Ui(Sub() ProgramRun.Click(credit.hidebutt))
            Assert.True(app.Ui(Function() credit.IsDisposed))
        End Using
    End Sub

    <Fact>
    Sub TitleStripDragsTheWindow()
        Using app As New ProgramRun()
            Dim main = app.Ui(Function() app.Forms.Main)
            Dim start = app.Ui(Function() main.Location)
            app.Ui(Sub()
                       ' Moves the real cursor 30 right and 20 down between mouse down and mouse
                       ' up; the window must follow by that same offset.
                       Cursor.Position = New Point(500, 300)
                       ProgramRun.Raise(main.border, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                       Cursor.Position = New Point(530, 320)
                   End Sub)
            ' The window moves after the press, so the test waits for the first move before
            ' releasing the button.
            ProgramRun.Wait(Function() app.Ui(Function() main.Location <> start))
            app.Ui(Sub() ProgramRun.Raise(main.border, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 40, 30, 0)))
            Assert.Equal(start + New Size(30, 20), app.Ui(Function() main.Location))
        End Using
    End Sub
End Class
