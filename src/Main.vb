' Runs the program's main menu window. It can be dragged by its border and title, and from it the
' user opens the gamer, normal and nuclear shutdown modes, settings, credits and the updater. On
' load it reads small text files in the temp folder to decide whether to resume a saved mode,
' schedule a shutdown or log-off right away, or stay on this menu, and which language text to
' show. A global Alt+L hotkey, registered on load and released on closing, aborts a pending
' shutdown through WndProc and returns to whichever window NormalCancel.state names.
Imports System.IO

Public Class Main

    ''' <summary>
    ''' loc and cur hold the form position and cursor position from the previous drag step, so each
    ''' mover tick moves the form only by the cursor's latest change.
    ''' </summary>
    Private loc As New Point
    Private cur As New Point(Cursor.Position)
    Private modeReader As StreamReader
    Private startupReader As StreamReader
    Private actionReader As StreamReader
    Private timeReader As StreamReader
    Private langTypeReader As StreamReader
    Private langPathReader As StreamReader
    ''' <summary>
    ''' mode, startup and action hold the whole text of their temp files and are matched by exact
    ''' string equality, so any extra character, such as a trailing newline, matches no branch in
    ''' Main_Load.
    ''' </summary>
    Private mode As String
    Private startup As String
    Private action As String
    ''' <summary>
    ''' Seconds before the scheduled shutdown or log-off; assigning the file text to this Double
    ''' converts it, and text that is not a number throws.
    ''' </summary>
    Private time As Double
    Private lang As String
    Private langStream As FileStream
    Private langReader As StreamReader

    Public Declare Function RegisterHotKey Lib "User32.dll" (ByVal hwnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Integer) As Integer
    Public Declare Function UnregisterHotKey Lib "User32.dll" (ByVal hwnd As IntPtr, ByVal id As Integer) As Integer

    ''' <summary>
    ''' The value 1 serves both as the hotkey id and as the Alt modifier flag; WndProc checks for
    ''' the id as "1".
    ''' </summary>
    Public Const KEY_ALT = 1
    Public Const WM_HOTKEY As Integer = &H312

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim p As CreateParams = MyBase.CreateParams
            ' Adds CS_DROPSHADOW (&H20000) to the window class style, so the window is drawn with
            ' a drop shadow.
            p.ClassStyle = p.ClassStyle Or &H20000
            Return p
        End Get
    End Property

    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub

    Private Sub mover_Tick(sender As Object, e As EventArgs) Handles mover.Tick
        ' Shifts the form by the cursor's movement since the last tick: with loc (100,100), cur
        ' (500,300) and the cursor now at (510,305), the form moves to (110,105).
        Me.Location = loc - cur + Cursor.Position
        refpositions()
    End Sub

    Private Sub me_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles border.MouseDown, name_lab.MouseDown
        ' Dragging runs on the mover timer rather than on MouseMove, so it keeps following the
        ' cursor even when the cursor moves off the small border or label.
        mover.Start()
        ' Takes fresh reference points so the first tick does not jump by movement made before the
        ' press.
        refpositions()
    End Sub

    Private Sub me_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles border.MouseUp, name_lab.MouseUp
        mover.Stop()
        refpositions()
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NormalCancel.Hide()

        Try 'Load Shutdown
            ' All four files must open and time must convert; the first failure jumps to the
            ' Catch, so no mode branch runs and the menu stays as it is.
            modeReader = File.OpenText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_mode.txt")
            mode = modeReader.ReadToEnd
            modeReader.Close()
            startupReader = File.OpenText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_startup.txt")
            startup = startupReader.ReadToEnd
            startupReader.Close()
            actionReader = File.OpenText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_action.txt")
            action = actionReader.ReadToEnd
            actionReader.Close()
            timeReader = File.OpenText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_time.txt")
            time = timeReader.ReadToEnd
            timeReader.Close()
            If mode = "non" Then
            ElseIf mode = "mainmenu" Then
                ' "mainmenu" only sets Gamer's checkboxes and leaves this menu shown.
                Gamer.mainmenucheckbox.Checked = True
                Gamer.thismodecheckbox.Checked = False
            ElseIf mode = "gamer" Then
                If startup = "haunt" Then
                    Gamer.mainmenucheckbox.Checked = False
                    Gamer.thismodecheckbox.Checked = False
                    If action = "shutdown" Then
                        ' MinimizedFocus runs the command minimized, and Wait False returns at
                        ' once. shutdown -t takes seconds.
                        Shell("shutdown -s -t " & time, AppWinStyle.MinimizedFocus, False)
                        ' Posted, as a Hide made during Load is undone when the startup form is
                        ' first displayed.
                        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))
                    ElseIf action = "logoff" Then
                        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))
                        ' time is in seconds; counter_Tick logs off once it has passed.
                        counter.Interval = time * 1000
                        ' counter fires once, after time seconds; for example 60 gives an interval
                        ' of 60000 ms.
                        counter.Start()
                    End If
                ElseIf startup = "non" Then
                    ' The switch to another window goes through a one-shot timer instead of
                    ' happening here, so it runs after Load has finished and the menu's own
                    ' showing cannot undo the Hide.
                    gamertime.Start()
                    Gamer.mainmenucheckbox.Checked = False
                    Gamer.thismodecheckbox.Checked = True
                End If
            ElseIf mode = "normal" Then
                normaltime.Start()
            ElseIf mode = "nuclear" Then
                nucleartime.Start()
            End If
        Catch ex As Exception
            ' Releases the time file when its text did not convert.
            If timeReader IsNot Nothing Then timeReader.Close()
        End Try

        Try 'Language Control
            langTypeReader = File.OpenText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_langtype.txt")
            ' The saved language setting is overwritten by the temp file's text when that file
            ' exists; otherwise the previous setting stays.
            My.Settings.lang = langTypeReader.ReadToEnd
            langTypeReader.Close()
        Catch ex As Exception
            'no code exist
        End Try

        If My.Settings.lang = "English" Then
        Else
            Try 'Language Control
                ' This file holds the path of the language file, not its text.
                langPathReader = File.OpenText(My.Computer.FileSystem.SpecialDirectories.Temp & "\ASG2_lang.txt")
                lang = langPathReader.ReadToEnd
                langPathReader.Close()
            Catch ex As Exception
                'no code exist
            End Try
            Try 'Language Control
                ' If the path file could not be read, lang is Nothing and this open throws; the
                ' error is swallowed and langbox keeps its text.
                langStream = New FileStream(lang, FileMode.Open, FileAccess.Read)
                ' Reads the language file with the system's default ANSI code page, not as UTF-8.
                langReader = New StreamReader(langStream, System.Text.Encoding.Default)
                langbox.Text = langReader.ReadToEnd
                langReader.Close()
            Catch ex As Exception
                'no code exist
            End Try
        End If

        'Hotkey Cancel Activation
        RegisterHotKey(Me.Handle, KEY_ALT, KEY_ALT, Keys.L)

        'Delay Update
        delayer.Start()

    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosing, which releases the hotkey.
    ''' </summary>
    Private Sub closebutt_Click(sender As Object, e As EventArgs) Handles closebutt.Click
        Me.Close()
    End Sub

    Private Sub closebutt_MouseHover(sender As Object, e As EventArgs) Handles closebutt.MouseHover
        closebutt.BackColor = Color.FromArgb(0, 180, 0)
        closebutt.Image = My.Resources.closebutt1
    End Sub

    Private Sub closebutt_MouseLeave(sender As Object, e As EventArgs) Handles closebutt.MouseLeave
        closebutt.BackColor = Color.FromArgb(0, 240, 0)
        closebutt.Image = My.Resources.closebutt_2
    End Sub

    Private Sub Nuclear_Butt_Click(sender As Object, e As EventArgs) Handles Nuclear_Butt.Click
        nuclear.Show()
        Me.Hide()
        ' NormalCancel.state records the active mode so the hotkey in WndProc knows which window
        ' to show again after cancelling.
        NormalCancel.state.Text = "nuclear"
    End Sub

    Private Sub Nuclear_Butt_MouseHover(sender As Object, e As EventArgs) Handles Nuclear_Butt.MouseHover
        Nuclear_Butt.Image = My.Resources.NuclearMode_Click
    End Sub

    Private Sub Nuclear_Butt_MouseLeave(sender As Object, e As EventArgs) Handles Nuclear_Butt.MouseLeave
        Nuclear_Butt.Image = My.Resources.NuclearMode
    End Sub

    Private Sub Gamer_butt_Click(sender As Object, e As EventArgs) Handles Gamer_butt.Click
        Gamer.Show()
        NormalCancel.state.Text = "gamer"
        Me.Hide()
    End Sub

    Private Sub Gamer_butt_MouseHover(sender As Object, e As EventArgs) Handles Gamer_butt.MouseHover
        Gamer_butt.Image = My.Resources.Gamer_Terminator_Mode_click1
    End Sub

    Private Sub Gamer_butt_MouseLeave(sender As Object, e As EventArgs) Handles Gamer_butt.MouseLeave
        Gamer_butt.Image = My.Resources.Gamer_Terminator_Mode
    End Sub

    Private Sub normal_butt_Click(sender As Object, e As EventArgs) Handles normal_butt.Click
        normal.Show()
        NormalCancel.state.Text = "normal"
        Me.Hide()
    End Sub

    Private Sub normal_butt_MouseHover(sender As Object, e As EventArgs) Handles normal_butt.MouseHover
        normal_butt.Image = My.Resources.NormalMode_click
    End Sub

    Private Sub normal_butt_MouseLeave(sender As Object, e As EventArgs) Handles normal_butt.MouseLeave
        normal_butt.Image = My.Resources.NormalMode
    End Sub

    Private Sub gamertime_Tick(sender As Object, e As EventArgs) Handles gamertime.Tick
        ' One-shot: the timer stops itself so the switch to Gamer happens once.
        Me.Hide()
        Gamer.Show()
        gamertime.Stop()
    End Sub

    Private Sub counter_Tick(sender As Object, e As EventArgs) Handles counter.Tick
        If mode = "gamer" Then
            ' Forces a log-off with /l /f, closing applications without prompting; it runs only in
            ' gamer mode, and the timer stops itself so it fires once.
            Shell("shutdown /l /f", AppWinStyle.MinimizedFocus, False)
            Gamer.Show()
        End If
        counter.Stop()
    End Sub

    Private Sub normaltime_Tick(sender As Object, e As EventArgs) Handles normaltime.Tick
        Me.Hide()
        normal.Show()
        normaltime.Stop()
    End Sub

    Private Sub nucleartime_Tick(sender As Object, e As EventArgs) Handles nucleartime.Tick
        Me.Hide()
        nuclear.Show()
        nucleartime.Stop()
    End Sub

    Private Sub settinglink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles settinglink.LinkClicked
        setting.Show()
    End Sub

    Private Sub credit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles creditlink.LinkClicked
        Credit.Show()
    End Sub

    Private Sub LvRlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub morelink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://products-blog.example/2014/03/products.html")
    End Sub

    Private Sub menubutt_Click(sender As Object, e As EventArgs) Handles menubutt.Click
        menu_con.Show(menubutt, New Point(0, menubutt.Height))
    End Sub

    Private Sub menubutt_MouseHover(sender As Object, e As EventArgs) Handles menubutt.MouseHover
        menubutt.BackColor = Color.FromArgb(0, 180, 0)
        menubutt.Image = My.Resources.menu_button_2
    End Sub

    Private Sub menubutt_MouseLeave(sender As Object, e As EventArgs) Handles menubutt.MouseLeave
        menubutt.BackColor = Color.FromArgb(0, 240, 0)
        menubutt.Image = My.Resources.menu_button
    End Sub

    Private Sub youtube_butt_Click(sender As Object, e As EventArgs) Handles youtube_butt.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/user/ExampleAuthor")
    End Sub

    Private Sub blogger_butt_Click(sender As Object, e As EventArgs) Handles blogger_butt.Click
        System.Diagnostics.Process.Start("https://author-blog.example")
    End Sub

    Private Sub facebook_butt_Click(sender As Object, e As EventArgs) Handles facebook_butt.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/ExampleAuthor")
    End Sub

    Private Sub twitter_butt_Click(sender As Object, e As EventArgs) Handles twitter_butt.Click
        System.Diagnostics.Process.Start("https://twitter.com/ExampleDeveloper")
    End Sub

    Private Sub share_lab_Click(sender As Object, e As EventArgs) Handles share_lab.Click, share_pic.Click, share_butt.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/sharer/sharer.php?u=https://author-blog.example/p/automatic-shutdown.html")
    End Sub

    Private Sub delayer_Tick(sender As Object, e As EventArgs) Handles delayer.Tick
        ' Stopping first makes this a one-shot delay, so the update check runs once after startup.
        delayer.Stop()
        ' The setting is compared as the text "True", not as a Boolean.
        If My.Settings.auto_update = "True" Then
            ' trigger tells the updater dialog how it was opened: "auto" here, "forced" from the
            ' link or menu.
            updater.trigger.Text = "auto"
            updater.ShowDialog()
        End If
    End Sub

    Private Sub updatelink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles updatelink.LinkClicked
        updater.trigger.Text = "forced"
        updater.ShowDialog()
    End Sub

    Private Sub Close_con_Click(sender As Object, e As EventArgs) Handles Close_con.Click
        Me.Close()
    End Sub

    Private Sub Gamer_con_Click(sender As Object, e As EventArgs) Handles Gamer_con.Click
        ' These menu entries switch windows like the mode buttons but leave NormalCancel.state as
        ' it was.
        Gamer.Show()
        Me.Hide()
    End Sub

    Private Sub Normal_con_Click(sender As Object, e As EventArgs) Handles Normal_con.Click
        normal.Show()
        Me.Hide()
    End Sub

    Private Sub Nuclear_con_Click(sender As Object, e As EventArgs) Handles Nuclear_con.Click
        nuclear.Show()
        Me.Hide()
    End Sub

    Private Sub Settings_con_Click(sender As Object, e As EventArgs) Handles Settings_con.Click
        setting.Show()
    End Sub

    Private Sub ContactUs_con_Click(sender As Object, e As EventArgs) Handles ContactUs_con.Click
        Credit.Show()
    End Sub

    Private Sub CheckForUpdates_con_Click(sender As Object, e As EventArgs) Handles CheckForUpdates_con.Click
        updater.trigger.Text = "forced"
        updater.ShowDialog()
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            If m.Msg = WM_HOTKEY Then
                ' WParam of WM_HOTKEY carries the id given to RegisterHotKey, here KEY_ALT, which
                ' is 1.
                If m.WParam.ToString = "1" Then
                    ' shutdown -a aborts a shutdown scheduled with -t; a log-off pending on
                    ' counter is stopped below instead.
                    Shell("shutdown -a", AppWinStyle.MinimizedFocus, False)
                    MsgBox("Activation has been cancelled", MsgBoxStyle.Information, "Message")
                    If NormalCancel.state.Text = "non" Then
                        Me.Show()
                    ElseIf NormalCancel.state.Text = "gamer" Then
                        Gamer.Show()
                    ElseIf NormalCancel.state.Text = "normal" Then
                        normal.Show()
                    ElseIf NormalCancel.state.Text = "nuclear" Then
                        nuclear.Show()
                        ' Nuclear mode plays audio, so it is stopped once that window is shown
                        ' again.
                        My.Computer.Audio.Stop()
                    End If
                    NormalCancel.counter.Stop()
                    ' Gamer's timers: a haunted log-off's here, an activation's in Gamer.
                    counter.Stop()
                    Gamer.counter.Stop()
                    ' Resets NormalCancel's countdown display to zero before hiding it.
                    NormalCancel.hrlab.Text = "0"
                    NormalCancel.minlab.Text = "0"
                    NormalCancel.seclab.Text = "0"
                    NormalCancel.Hide()
                End If
            End If
            ' Every message, including the hotkey, still reaches the base WndProc so the form
            ' keeps working normally; any exception in this handler is swallowed.
            MyBase.WndProc(m)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Releases the Alt+L hotkey registered in Main_Load, using the same id.
        UnregisterHotKey(Me.Handle, KEY_ALT)
    End Sub
End Class
