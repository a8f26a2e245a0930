' A borderless countdown window that schedules a Windows shutdown or log-off after a chosen number
' of hours. The user drags the window by its border or title label, picks an hour count and one
' action, then presses activate. Activation stores the mode, startup, action and time in
' My.Settings, copies each into its own text file in the temp folder, hides the window and starts
' the counter timer. Two checkboxes choose a mode, which active() turns into a per-user Run
' registry entry and settings values.
Imports Microsoft.Win32
Imports System.IO

Public Class Gamer
    ''' <summary>
    ''' Window location and cursor position saved at the last drag step; each mover tick measures
    ''' cursor movement from these.
    ''' </summary>
    Dim loc As New Point
    Dim cur As New Point(Cursor.Position)
    ''' <summary>
    ''' Adds a class-style bit to the window-creation parameters, keeping the styles the base class
    ''' already sets.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property
    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub
    ''' <summary>
    ''' Moves the window by however far the cursor travelled since the last tick. With loc
    ''' (100,100), cur (300,300) and the cursor now at (310,305), the window goes to (110,105).
    ''' refpositions then resets the baseline, so the next tick counts only new movement.
    ''' </summary>
    Private Sub mover_Tick(sender As Object, e As EventArgs) Handles mover.Tick
        Me.Location = loc - cur + Cursor.Position
        refpositions()
    End Sub
    ''' <summary>
    ''' Mouse-down starts polling with the mover timer, and refpositions takes the baseline at the
    ''' press point so the window does not jump on the first tick.
    ''' </summary>
    Private Sub me_MouseDown(sender As Object, e As MouseEventArgs) Handles border.MouseDown, name_lab.MouseDown
        mover.Start()
        refpositions()
    End Sub
    Private Sub me_MouseUp(sender As Object, e As MouseEventArgs) Handles border.MouseUp, name_lab.MouseUp
        mover.Stop()
        refpositions()
    End Sub
    ''' <summary>
    ''' num holds the hour count parsed from numbox by each handler; choice is "shutdown", "logoff"
    ''' or "" for none; mode is "thismode", "mainmenu", "haunt" or "".
    ''' </summary>
    Dim num As Double, choice As String, mode As String
    ''' <summary>
    ''' Setting numbox.Text raises numbox_TextChanged. The default action is shutdown, and an empty
    ''' mode means active() does nothing.
    ''' </summary>
    Private Sub Gamer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        numbox.Text = "1"
        choice = "shutdown"
        mode = ""
    End Sub

    Private Sub closebutt_Click(sender As Object, e As EventArgs) Handles closebutt.Click
        Me.Close()
        Main.Close()
    End Sub

    Private Sub closebutt_MouseHover(sender As Object, e As EventArgs) Handles closebutt.MouseHover
        closebutt.BackColor = Color.FromArgb(255, 50, 50)
    End Sub

    Private Sub closebutt_MouseLeave(sender As Object, e As EventArgs) Handles closebutt.MouseLeave
        closebutt.BackColor = Color.FromArgb(220, 0, 0)
    End Sub

    ''' <summary>
    ''' The box text converts to a number by implicit conversion; numbox_KeyPress and
    ''' numbox_TextChanged keep it a digit string.
    ''' </summary>
    Private Sub nextbutt_Click(sender As Object, e As EventArgs) Handles nextbutt.Click
        num = numbox.Text
        numbox.Text = num + 1
    End Sub

    Private Sub backbutt_Click(sender As Object, e As EventArgs) Handles backbutt.Click
        num = numbox.Text
        ' The count stops at 0; a box showing "0" is left as is.
        If numbox.Text <> 0 Then
            numbox.Text = num - 1
        End If
    End Sub

    Private Sub nextbutt_DoubleClick(sender As Object, e As EventArgs) Handles nextbutt.DoubleClick
        num = numbox.Text
        numbox.Text = num + 1
    End Sub

    Private Sub nextbutt_MouseHover(sender As Object, e As EventArgs) Handles nextbutt.MouseHover
        nextbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub nextbutt_MouseLeave(sender As Object, e As EventArgs) Handles nextbutt.MouseLeave
        nextbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub backbutt_DoubleClick(sender As Object, e As EventArgs) Handles backbutt.DoubleClick
        num = numbox.Text
        If numbox.Text <> 0 Then
            numbox.Text = num - 1
        End If
    End Sub

    Private Sub backbutt_MouseHover(sender As Object, e As EventArgs) Handles backbutt.MouseHover
        backbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub backbutt_MouseLeave(sender As Object, e As EventArgs) Handles backbutt.MouseLeave
        backbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    ''' <summary>
    ''' Rejects every typed character that is neither a digit nor a control key such as Backspace,
    ''' so the box takes no signs or decimal points from the keyboard.
    ''' </summary>
    Private Sub numbox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles numbox.KeyPress
        If (Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False) Then
            e.Handled = True
        End If
    End Sub

    Private Sub numbox_TextChanged(sender As Object, e As EventArgs) Handles numbox.TextChanged
        ' An empty box becomes "0". Setting Text raises this event again, and that pass finds "0".
        If numbox.Text = "" Then
            numbox.Text = "0"
        End If
        ' Val reads pasted text that is not a number as 0.
        num = Val(numbox.Text)
        numbox.Text = num
    End Sub

    ''' <summary>
    ''' Shutdown and log-off act as a pair that can both be off. Clicking the selected one clears
    ''' choice, and clicking the other swaps both images and the choice.
    ''' </summary>
    Private Sub shutdownbutt_Click(sender As Object, e As EventArgs) Handles shutdownbutt.Click
        If choice = "" Then
            shutdownbutt.Image = My.Resources.shutdown_click2
            choice = "shutdown"
        ElseIf choice = "shutdown" Then
            shutdownbutt.Image = My.Resources.shutdown
            choice = ""
        ElseIf choice = "logoff" Then
            shutdownbutt.Image = My.Resources.shutdown_click2
            choice = "shutdown"
            logoffbutt.Image = My.Resources.logoff
        End If
    End Sub

    Private Sub shutdownbutt_MouseHover(sender As Object, e As EventArgs) Handles shutdownbutt.MouseHover
        shutdownbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub shutdownbutt_MouseLeave(sender As Object, e As EventArgs) Handles shutdownbutt.MouseLeave
        shutdownbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub logoffbutt_Click(sender As Object, e As EventArgs) Handles logoffbutt.Click
        If choice = "" Then
            logoffbutt.Image = My.Resources.logoff2
            choice = "logoff"
        ElseIf choice = "logoff" Then
            logoffbutt.Image = My.Resources.logoff
            choice = ""
        ElseIf choice = "shutdown" Then
            logoffbutt.Image = My.Resources.logoff2
            choice = "logoff"
            shutdownbutt.Image = My.Resources.shutdown
        End If
    End Sub

    Private Sub logoffbutt_MouseHover(sender As Object, e As EventArgs) Handles logoffbutt.MouseHover
        logoffbutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub logoffbutt_MouseLeave(sender As Object, e As EventArgs) Handles logoffbutt.MouseLeave
        logoffbutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub
    ''' <summary>
    ''' Each writer is opened and closed inside key() and holds nothing between calls.
    ''' </summary>
    Dim modeWriter As System.IO.StreamWriter, startupWriter As System.IO.StreamWriter, actionWriter As System.IO.StreamWriter, timeWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Opens the current user's Run key for writing and stores Path as a string value under Name,
    ''' so Windows starts that path at this user's logon. A value of the same Name is overwritten.
    ''' </summary>
    Shared Sub setkey(ByVal Name As String, ByVal Path As String)
        Dim runKey As RegistryKey
        runKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        Call runKey.SetValue(Name, Path, Microsoft.Win32.RegistryValueKind.String)
        runKey.Close()
    End Sub
    ''' <summary>
    ''' Turns the current mode into a Run entry and three settings. "haunt" converts the hours to
    ''' seconds and registers an overwritten copy of the running executable in the temp folder,
    ''' while the other two modes register the executable in place. An empty mode changes neither
    ''' the registry nor the settings.
    ''' </summary>
    Sub active()
        If mode <> "" Then
            If mode = "haunt" Then
                Dim timer As Double = numbox.Text
                timer = timer * 3600
                setkey(Application.ProductName, My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2.exe")
                My.Computer.FileSystem.CopyFile(Application.ExecutablePath, My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2.exe", True)

                My.Settings.Mode = "gamer"
                My.Settings.time = timer
                My.Settings.Startup = "haunt"

            ElseIf mode = "thismode" Then
                setkey(Application.ProductName, Application.ExecutablePath)

                My.Settings.Mode = "gamer"
                My.Settings.time = "0"
                My.Settings.Startup = "non"

            ElseIf mode = "mainmenu" Then
                setkey(Application.ProductName, Application.ExecutablePath)

                My.Settings.Mode = "non"
                My.Settings.time = "0"
                My.Settings.Startup = "non"

            End If
        End If
    End Sub
    ''' <summary>
    ''' Each delete is allowed to fail, for example when the file does not exist yet. AppendText
    ''' then creates the file, so each file holds just the current value of its setting.
    ''' </summary>
    Sub key()
        Try
            Kill(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_mode.txt")
        Catch ex As Exception
        End Try
        Try
            Kill(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_startup.txt")
        Catch ex As Exception
        End Try
        Try
            Kill(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_action.txt")
        Catch ex As Exception
        End Try
        Try
            Kill(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_time.txt")
        Catch ex As Exception
        End Try

        modeWriter = File.AppendText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_mode.txt")
        modeWriter.Write(My.Settings.Mode)
        modeWriter.Close()

        startupWriter = File.AppendText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_startup.txt")
        startupWriter.Write(My.Settings.Startup)
        startupWriter.Close()

        actionWriter = File.AppendText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_action.txt")
        actionWriter.Write(My.Settings.Action)
        actionWriter.Close()

        timeWriter = File.AppendText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_time.txt")
        timeWriter.Write(My.Settings.time)
        timeWriter.Close()
    End Sub
    ''' <summary>
    ''' The hours become seconds, so "2" gives 7200: shutdown is scheduled with -t 7200 and counter
    ''' gets 7,200,000 ms. Log-off schedules nothing in Windows here, and counter_Tick performs it
    ''' when the time is up. Settings and files are written before the window hides.
    ''' </summary>
    Private Sub activatebutt_Click(sender As Object, e As EventArgs) Handles activatebutt.Click, activatelab.Click
        Dim time As Double = numbox.Text
        time = time * 3600
        If choice = "" Then
            MsgBox("Please select Shutdown or Log Off", MsgBoxStyle.Exclamation, "Message")
        ElseIf time <= 0 Or time * 1000 > Integer.MaxValue Then
            ' Timer.Interval is in milliseconds and must be a positive Integer, so time must be
            ' above 0 and at most 596 hours (2,147,483,647 ms).
            MsgBox("Please set from 1 to 596 hours", MsgBoxStyle.Exclamation, "Message")
        ElseIf choice = "shutdown" Then
            Shell("shutdown -s -t " & time)
            active()

            My.Settings.Action = "shutdown"
            key()

            Me.Hide()
            ' Uses the same number of seconds as the shutdown command, so the counter elapses when
            ' the scheduled shutdown is due.
            counter.Interval = time * 1000
            counter.Start()
        ElseIf choice = "logoff" Then
            active()

            My.Settings.Action = "logoff"
            key()

            Me.Hide()
            counter.Interval = time * 1000
            counter.Start()
        End If
    End Sub

    Private Sub activatebutt_MouseHover(sender As Object, e As EventArgs) Handles activatebutt.MouseHover, activatelab.MouseHover
        activatebutt.BackColor = Color.FromArgb(255, 0, 0)
    End Sub

    Private Sub activatebutt_MouseLeave(sender As Object, e As EventArgs) Handles activatebutt.MouseLeave, activatelab.MouseLeave
        activatebutt.BackColor = Color.FromArgb(190, 10, 10)
    End Sub

    ''' <summary>
    ''' Stopping first makes the counter fire only once. For shutdown, Windows already holds the
    ''' scheduled shutdown, so only Main is closed. For log-off, the shutdown command's /l /f
    ''' options log the user off and force applications to close.
    ''' </summary>
    Private Sub counter_Tick(sender As Object, e As EventArgs) Handles counter.Tick
        counter.Stop()
        If My.Settings.Action = "shutdown" Then
            Main.Close()
        ElseIf My.Settings.Action = "logoff" Then
            Shell("shutdown /l /f")
            Me.Show()
        End If
    End Sub

    Private Sub menubutt_Click(sender As Object, e As EventArgs) Handles menubutt.Click
        Me.Close()
        Main.Show()
    End Sub

    Private Sub menubutt_MouseHover(sender As Object, e As EventArgs) Handles menubutt.MouseHover
        menubutt.BackColor = Color.FromArgb(255, 50, 50)
    End Sub

    Private Sub menubutt_MouseLeave(sender As Object, e As EventArgs) Handles menubutt.MouseLeave
        menubutt.BackColor = Color.FromArgb(220, 0, 0)
    End Sub

    ''' <summary>
    ''' Checking a box sets its mode. Clearing it resets mode to "" only when the other box is also
    ''' clear. active() runs right away, so the settings and the Run entry follow the change.
    ''' </summary>
    Private Sub thismodecheckbox_CheckedChanged(sender As Object, e As EventArgs) Handles thismodecheckbox.CheckedChanged
        If thismodecheckbox.Checked = True Then
            mode = "thismode"
        ElseIf mainmenucheckbox.Checked = False Then
            mode = ""
        End If
        active()
    End Sub

    Private Sub mainmenucheckbox_CheckedChanged(sender As Object, e As EventArgs) Handles mainmenucheckbox.CheckedChanged
        If mainmenucheckbox.Checked = True Then
            mode = "mainmenu"
        ElseIf thismodecheckbox.Checked = False Then
            mode = ""
        End If
        active()
    End Sub

    ''' <summary>
    ''' Process.Start with an address opens it in the default browser; the handlers below do the
    ''' same.
    ''' </summary>
    Private Sub youtube_butt_Click(sender As Object, e As EventArgs) Handles youtube_butt.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/user/ExampleChannel")
    End Sub

    Private Sub blogger_butt_Click(sender As Object, e As EventArgs) Handles blogger_butt.Click
        System.Diagnostics.Process.Start("https://blog.example")
    End Sub

    Private Sub facebook_butt_Click(sender As Object, e As EventArgs) Handles facebook_butt.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/examplepage")
    End Sub

    Private Sub twitter_butt_Click(sender As Object, e As EventArgs) Handles twitter_butt.Click
        System.Diagnostics.Process.Start("https://twitter.com/ExampleDev")
    End Sub

    Private Sub share_lab_Click(sender As Object, e As EventArgs) Handles share_butt.Click, share_lab.Click, share_pic.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/sharer/sharer.php?u=https://blog.example/p/automatic-shutdown.html")
    End Sub

    Private Sub settinglink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles settinglink.LinkClicked
        setting.Show()
    End Sub

    Private Sub credit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles creditlink.LinkClicked
        Credit.Show()
    End Sub

    ''' <summary>
    ''' The updater form reads its trigger text, and "forced" is placed there before it opens as a
    ''' modal dialog.
    ''' </summary>
    Private Sub updatelink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles updatelink.LinkClicked
        updater.trigger.Text = "forced"
        updater.ShowDialog()
    End Sub
End Class
