''' <summary>
''' Borderless window where the user picks one power action, sets a delay in hours and minutes, and
''' schedules it. The three action buttons share the mode field like radio buttons, swapping images
''' so the chosen one shows its highlighted picture, and Load preselects shutdown. The back and next
''' buttons step the minute box, and its TextChanged handler carries minutes into or out of the hour
''' box. Activation turns both boxes into seconds, runs the system shutdown command for shutdown and
''' restart, records the action in settings, hides this form and starts the counter on NormalCancel.
''' Dragging the border or name label moves the window through the mover timer.
''' </summary>
Public Class normal
    ''' <summary>
    ''' Form location and cursor position at the last sample; mover_Tick applies the cursor travel
    ''' between samples to the form.
    ''' </summary>
    Dim loc As New Point()
    Dim cur As New Point(Cursor.Position)

    ''' <summary>
    ''' Resamples both points so the next tick applies only the movement since this call; calling it
    ''' on mouse down keeps the first tick from jumping the window.
    ''' </summary>
    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub
    ''' <summary>
    ''' ORs one extra class style bit into the base creation parameters; these are read when the
    ''' window handle is created, so the style is fixed for the window's life.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property

    Private Sub mover_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mover.Tick
        ' New location is the old location plus the cursor travel since the last sample. For
        ' example, a form at (100,100) with the cursor moving from (300,300) to (310,305) goes to
        ' (110,105); resampling right after keeps each tick incremental.
        Location = loc - cur + Cursor.Position
        Call refpositions()
    End Sub

    Private Sub me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles border.MouseDown, name_lab.MouseDown
        ' The timer starts and the sample is taken at the press point, so dragging starts from
        ' where the mouse went down.
        mover.Start()
        Call refpositions()
    End Sub
    Private Sub me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles border.MouseUp, name_lab.MouseUp
        mover.Stop()
        Call refpositions()
    End Sub

    Private Sub closebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Main.Close()
    End Sub
    ''' <summary>
    ''' Selected action: "", "shutdown", "logoff" or "restart"; the three action buttons set it and
    ''' activatelab_Click dispatches on it.
    ''' </summary>
    Dim mode As String
    Private Sub shutdownbutt_Click(sender As Object, e As EventArgs) Handles shutdownbutt.Click
        ' Clicking the selected action again clears mode and its highlight; clicking from empty or
        ' another mode selects it and resets the other two images.
        If mode = "" Then
            shutdownbutt.Image = My.Resources.shutdown_click2
            mode = "shutdown"
            logoffbutt.Image = My.Resources.logoff
            restartbutt.Image = My.Resources.restart
        ElseIf mode = "shutdown" Then
            shutdownbutt.Image = My.Resources.shutdown
            mode = ""
        Else
            shutdownbutt.Image = My.Resources.shutdown_click2
            mode = "shutdown"
            logoffbutt.Image = My.Resources.logoff
            restartbutt.Image = My.Resources.restart
        End If
    End Sub

    Private Sub shutdownbutt_MouseHover(sender As Object, e As EventArgs) Handles shutdownbutt.MouseHover
        shutdownbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub shutdownbutt_MouseLeave(sender As Object, e As EventArgs) Handles shutdownbutt.MouseLeave
        shutdownbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub logoffbutt_Click(sender As Object, e As EventArgs) Handles logoffbutt.Click
        ' Same toggle as the shutdown button, keyed on "logoff".
        If mode = "" Then
            logoffbutt.Image = My.Resources.logoff2
            mode = "logoff"
            shutdownbutt.Image = My.Resources.shutdown
            restartbutt.Image = My.Resources.restart
        ElseIf mode = "logoff" Then
            logoffbutt.Image = My.Resources.logoff
            mode = ""
        Else
            logoffbutt.Image = My.Resources.logoff2
            mode = "logoff"
            shutdownbutt.Image = My.Resources.shutdown
            restartbutt.Image = My.Resources.restart
        End If
    End Sub

    Private Sub logoffbutt_MouseHover(sender As Object, e As EventArgs) Handles logoffbutt.MouseHover
        logoffbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub logoffbutt_MouseLeave(sender As Object, e As EventArgs) Handles logoffbutt.MouseLeave
        logoffbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub restartbutt_Click(sender As Object, e As EventArgs) Handles restartbutt.Click
        ' Same toggle as the shutdown button, keyed on "restart".
        If mode = "" Then
            restartbutt.Image = My.Resources.restart2
            mode = "restart"
            shutdownbutt.Image = My.Resources.shutdown
            logoffbutt.Image = My.Resources.logoff
        ElseIf mode = "restart" Then
            restartbutt.Image = My.Resources.restart
            mode = ""
        Else
            restartbutt.Image = My.Resources.restart2
            mode = "restart"
            shutdownbutt.Image = My.Resources.shutdown
            logoffbutt.Image = My.Resources.logoff
        End If
    End Sub

    Private Sub restartbutt_MouseHover(sender As Object, e As EventArgs) Handles restartbutt.MouseHover
        restartbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub restartbutt_MouseLeave(sender As Object, e As EventArgs) Handles restartbutt.MouseLeave
        restartbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub
    ''' <summary>
    ''' Filled from the text boxes by implicit conversion, so non-numeric text throws at the
    ''' assignment.
    ''' </summary>
    Dim min, hr As Double
    Private Sub backbutt_Click(sender As Object, e As EventArgs) Handles backbutt.Click
        min = minbox.Text
        ' Steps down unless both boxes read exactly "0". With 1 h 0 m the box becomes "-1", and
        ' minbox_TextChanged turns that into 0 h 59 m.
        If hrbox.Text = "0" And minbox.Text = "0" Then

        Else
            minbox.Text = min - 1
        End If
    End Sub

    Private Sub backbutt_DoubleClick(sender As Object, e As EventArgs) Handles backbutt.DoubleClick
        ' Same step as the Click handler, run for the DoubleClick event.
        min = minbox.Text
        If hrbox.Text = "0" And minbox.Text = "0" Then

        Else
            minbox.Text = min - 1
        End If
    End Sub

    Private Sub backbutt_MouseHover(sender As Object, e As EventArgs) Handles backbutt.MouseHover
        backbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub backbutt_MouseLeave(sender As Object, e As EventArgs) Handles backbutt.MouseLeave
        backbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub nextbutt_Click(sender As Object, e As EventArgs) Handles nextbutt.Click
        min = minbox.Text
        ' Reaching 60 raises minbox_TextChanged, which rolls the value into one more hour and
        ' resets minutes to 0.
        minbox.Text = min + 1
    End Sub

    Private Sub nextbutt_DoubleClick(sender As Object, e As EventArgs) Handles nextbutt.DoubleClick
        min = minbox.Text
        minbox.Text = min + 1
    End Sub

    Private Sub nextbutt_MouseHover(sender As Object, e As EventArgs) Handles nextbutt.MouseHover
        nextbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub nextbutt_MouseLeave(sender As Object, e As EventArgs) Handles nextbutt.MouseLeave
        nextbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub activatelab_Click(sender As Object, e As EventArgs) Handles activatelab.Click, activatebutt.Click
        Dim mi, times As Double
        ' Both boxes are checked before any conversion, so text like "abc" gets a message rather
        ' than an exception.
        If Not IsNumeric(hrbox.Text) Or Not IsNumeric(minbox.Text) Then
            MsgBox("Please enter the hours and minutes as numbers", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        mi = minbox.Text
        mi = mi * 60
        ' Total delay in seconds. For example, 1 hr and 30 min gives 3600 + 1800 = 5400. The box
        ' text is converted implicitly; the check above keeps non-numeric text out.
        times = hrbox.Text * 3600 + mi
        ' Empty mode only shows a message. Each other branch records the action in settings, hides
        ' this form, shows Con, copies the delay to NormalCancel's labels, starts its counter and
        ' shows hotkey_cancel.
        If mode = "" Then
            MsgBox("Please select Shutdown or Log Off or Restart", MsgBoxStyle.Exclamation, "Message")
        ElseIf mode = "shutdown" Then
            ' The delay goes to the system shutdown command as -t seconds; -s powers off.
            Shell("shutdown -s -t " & times, AppWinStyle.MinimizedFocus)
            My.Settings.Action = "shutdown"
            Me.Hide()
            Con.Visible = True
            NormalCancel.hrlab.Text = hrbox.Text
            NormalCancel.minlab.Text = minbox.Text
            NormalCancel.counter.Start()
            hotkey_cancel.Show()
            hotkey_cancel.Focus()
        ElseIf mode = "logoff" Then
            My.Settings.Action = "logoff"
            Me.Hide()
            Con.Visible = True
            NormalCancel.hrlab.Text = hrbox.Text
            NormalCancel.minlab.Text = minbox.Text
            NormalCancel.counter.Start()
            hotkey_cancel.Show()
            hotkey_cancel.Focus()
        ElseIf mode = "restart" Then
            ' -r restarts after the same delay in seconds.
            Shell("shutdown -r -t " & times, AppWinStyle.MinimizedFocus)
            My.Settings.Action = "restart"
            Me.Hide()
            Con.Visible = True
            NormalCancel.hrlab.Text = hrbox.Text
            NormalCancel.minlab.Text = minbox.Text
            NormalCancel.counter.Start()
            hotkey_cancel.Show()
            hotkey_cancel.Focus()

        End If
    End Sub

    Private Sub activatebutt_MouseHover(sender As Object, e As EventArgs) Handles activatebutt.MouseHover, activatelab.MouseHover
        activatebutt.BackColor = Color.FromArgb(20, 20, 240)
    End Sub

    Private Sub activatebutt_MouseLeave(sender As Object, e As EventArgs) Handles activatebutt.MouseLeave, activatelab.MouseLeave
        activatebutt.BackColor = Color.FromArgb(0, 0, 190)
    End Sub

    ''' <summary>
    ''' Normalises the minute box after every change, including those made by the step buttons. 60
    ''' or more becomes one more hour and 0 minutes, e.g. 1 h 60 m to 2 h 0 m; below 0 with hours
    ''' left becomes one hour less and 59. Setting minbox.Text here raises this event again, but the
    ''' new value is in range, so the recursion ends there.
    ''' </summary>
    Private Sub minbox_TextChanged(sender As Object, e As EventArgs) Handles minbox.TextChanged
        ' A conversion failure, such as an empty or non-numeric box while typing, is caught and
        ' the text stays as entered.
        Try
            min = minbox.Text
            hr = hrbox.Text
            If min > 60 Or min = 60 Then
                hrbox.Text = hr + 1
                minbox.Text = "0"
            ElseIf min < 0 Then
                ' At 0 hours a negative minute value stays in the box.
                If hrbox.Text = "0" Then

                Else
                    hrbox.Text = hr - 1
                    minbox.Text = "59"
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub normal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Preselects shutdown, so activating without clicking an action button schedules a
        ' shutdown.
        mode = "shutdown"
    End Sub

    Private Sub Con_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Con.MouseDoubleClick
        ' Double-clicking Con hides it and brings up the NormalCancel window instead.
        Con.Visible = False
        NormalCancel.Show()
    End Sub

    Private Sub artgallbutt_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("https://sites.google.com/site/examplegallery/")
    End Sub

    Private Sub menubutt_Click(sender As Object, e As EventArgs) Handles menubutt.Click
        ' This form closes first, then Main is shown again.
        Me.Close()
        Main.Show()
    End Sub

    Private Sub closebutt_Click_1(sender As Object, e As EventArgs) Handles closebutt.Click
        ' Closes the Main form, not only this one.
        Main.Close()
    End Sub


    Private Sub menubutt_MouseHover(sender As Object, e As EventArgs) Handles menubutt.MouseHover
        menubutt.BackColor = Color.FromArgb(100, 100, 255)
    End Sub

    Private Sub menubutt_MouseLeave(sender As Object, e As EventArgs) Handles menubutt.MouseLeave
        menubutt.BackColor = Color.FromArgb(0, 0, 220)
    End Sub

    Private Sub closebutt_MouseHover(sender As Object, e As EventArgs) Handles closebutt.MouseHover
        closebutt.BackColor = Color.FromArgb(100, 100, 255)
    End Sub

    Private Sub closebutt_MouseLeave(sender As Object, e As EventArgs) Handles closebutt.MouseLeave
        closebutt.BackColor = Color.FromArgb(0, 0, 220)
    End Sub

    Private Sub youtube_butt_Click(sender As Object, e As EventArgs) Handles youtube_butt.Click
        ' Process.Start with a URL opens it with the system's default handler.
        Process.Start("https://www.youtube.com/user/ExampleChannel")
    End Sub

    Private Sub blogger_butt_Click(sender As Object, e As EventArgs) Handles blogger_butt.Click
        Process.Start("https://blog.example")
    End Sub

    Private Sub facebook_butt_Click(sender As Object, e As EventArgs) Handles facebook_butt.Click
        Process.Start("https://www.facebook.com/examplepage")
    End Sub

    Private Sub twitter_butt_Click(sender As Object, e As EventArgs) Handles twitter_butt.Click
        Process.Start("https://twitter.com/ExampleAuthor")
    End Sub

    Private Sub share_lab_Click(sender As Object, e As EventArgs) Handles share_pic.Click, share_butt.Click, share_lab.Click
        Process.Start("https://www.facebook.com/sharer/sharer.php?u=https://blog.example/p/automatic-shutdown.html")
    End Sub

    Private Sub settinglink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles settinglink.LinkClicked
        ' Show is non-modal, so this form stays usable while setting is open.
        setting.Show()
    End Sub

    Private Sub credit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles creditlink.LinkClicked
        Credit.Show()
    End Sub

    Private Sub updatelink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles updatelink.LinkClicked
        ' The trigger text is set before ShowDialog so it is already in place when the modal
        ' window opens; this call returns only after that window closes.
        updater.trigger.Text = "forced"
        updater.ShowDialog()
    End Sub
End Class
