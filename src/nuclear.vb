''' <summary>
''' Lets the user pick a delay in hours and minutes and then schedules a system shutdown through the
''' Windows shutdown command. The ready handler disables the launch controls and starts the slider
''' timer, which turns them back on only once the silo panel has shrunk to zero height. Launching
''' checks both boxes, converts them to seconds, runs the command, records the action in settings
''' and passes the countdown to NormalCancel and hotkey_cancel. The minute arrows and
''' minbox_TextChanged keep minutes between 0 and 59 by carrying into or borrowing from the hour
''' box, and a timer drags the form while the mouse is held on the title label or border.
''' </summary>
Public Class nuclear
    ''' <summary>
    ''' loc and cur hold the form and cursor positions from the last snapshot; mover_Tick keeps
    ''' their difference constant while dragging.
    ''' </summary>
    Dim loc As New Point
    Dim cur As New Point(Cursor.Position)

    ''' <summary>
    ''' Adds bit &amp;H20000 to the window class style, starting from the base parameters so every
    ''' other style the form needs is kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams()
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property


    ''' <summary>
    ''' Must run after each move so that the next tick applies only the cursor movement made since
    ''' this one.
    ''' </summary>
    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub

    ''' <summary>
    ''' Example: form at (100,100) and cursor at (150,110) when pressed; after the cursor moves to
    ''' (160,120), the new location is (100,100)-(150,110)+(160,120) = (110,110).
    ''' </summary>
    Private Sub mover_Tick(sender As Object, e As EventArgs) Handles mover.Tick
        Me.Location = (loc - cur) + Cursor.Position
        refpositions()
    End Sub

    'Form moving
    Private Sub me_MouseDown(sender As Object, e As MouseEventArgs) Handles name_lab.MouseDown, border.MouseDown
        ' The snapshot taken after Start keeps cursor movement made before the press from being
        ' applied as a jump on the first tick.
        mover.Start()
        refpositions()
    End Sub
    Private Sub me_MouseUp(sender As Object, e As MouseEventArgs) Handles name_lab.MouseUp, border.MouseUp
        mover.Stop()
        refpositions()
    End Sub

    Dim min As Double
    Dim hr As Double

    Private Sub nuclear_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub nukelab_Click(sender As Object, e As EventArgs) Handles nukemissile.Click, nukelab.Click
        ' Both boxes must parse as numbers because the arithmetic below converts their text
        ' implicitly; on failure nothing is played, hidden or scheduled.
        If Not IsNumeric(hrbox.Text) Or Not IsNumeric(minbox.Text) Then
            MsgBox("Please enter the hours and minutes as numbers", MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        My.Computer.Audio.Play(My.Resources.missilealarm1, AudioPlayMode.Background)
        Me.Hide()

        normal.Con.Visible = True

        Dim minut As Double
        ' Text is converted implicitly to Double; the check above keeps non-numeric text out.
        minut = minbox.Text * 60


        Dim sec As Double
        ' Total delay in seconds: 1 hour and 30 minutes give 3600 + 1800 = 5400, which runs as
        ' "shutdown -s -t 5400".
        sec = (hrbox.Text * 3600) + minut

        Shell("shutdown -s -t " & sec, AppWinStyle.MinimizedFocus)
        ' The entered hours and minutes are then copied to NormalCancel before its counter starts,
        ' so its display begins from the values that were scheduled.
        My.Settings.Action = "shutdown"
        Me.Hide()
        NormalCancel.hrlab.Text = hrbox.Text
        NormalCancel.minlab.Text = minbox.Text
        NormalCancel.counter.Start()
        hotkey_cancel.Show()
        hotkey_cancel.Focus()
    End Sub

    Private Sub nukemissile_MouseHover(sender As Object, e As EventArgs) Handles nukemissile.MouseHover, nukelab.MouseHover
        nukelab.ForeColor = Color.Yellow
        nukeblink.Start()
    End Sub

    Private Sub nukemissile_MouseLeave(sender As Object, e As EventArgs) Handles nukemissile.MouseLeave, nukelab.MouseLeave
        nukeblink.Stop()
        nukelab.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Toggles between black and yellow on each tick and leaves any other colour alone, so the
    ''' blink depends on the yellow set on hover.
    ''' </summary>
    Private Sub nukeblink_Tick(sender As Object, e As EventArgs) Handles nukeblink.Tick
        If nukelab.ForeColor = Color.Black Then
            nukelab.ForeColor = Color.Yellow
        ElseIf nukelab.ForeColor = Color.Yellow Then
            nukelab.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Shrinks nukesilo by one pixel per tick, so a 120-pixel silo takes 120 ticks before the
    ''' launch controls are enabled again.
    ''' </summary>
    Private Sub slider_Tick(sender As Object, e As EventArgs) Handles slider.Tick
        If nukesilo.Height = 0 Then
            slider.Stop()
            nukelab.Enabled = True
            nukemissile.Enabled = True
        Else
            nukesilo.Height = nukesilo.Height - 1


        End If
    End Sub

    ''' <summary>
    ''' Blocks launching until slider_Tick finishes; readybutt and deslab stay disabled even after
    ''' the slide ends.
    ''' </summary>
    Private Sub readylab_Click(sender As Object, e As EventArgs) Handles readybutt.Click, readylab.Click
        slider.Start()
        nukelab.Enabled = False
        nukemissile.Enabled = False
        readybutt.Enabled = False
        deslab.Enabled = False
        My.Computer.Audio.Play(My.Resources.Slider, AudioPlayMode.Background)
    End Sub

    Private Sub readybutt_MouseHover(sender As Object, e As EventArgs) Handles readybutt.MouseHover, readylab.MouseHover
        readybutt.BackColor = Color.FromArgb(75, 75, 75)
    End Sub
    Private Sub readybutt_MouseLeave(sender As Object, e As EventArgs) Handles readybutt.MouseLeave, readylab.MouseLeave
        readybutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub
    Private Sub closebutt_Click(sender As Object, e As EventArgs)
        My.Computer.Audio.Stop()
        Main.Close()
    End Sub

    ''' <summary>
    ''' Lowers the minutes by one unless both boxes read exactly "0"; going below 0 minutes while
    ''' the hours are above zero writes -1, which minbox_TextChanged turns into a borrow.
    ''' </summary>
    Private Sub backbutt_Click(sender As Object, e As EventArgs) Handles backbutt.Click
        min = minbox.Text

        If hrbox.Text = "0" And minbox.Text = "0" Then

        Else
            minbox.Text = min - 1
        End If
    End Sub
    Private Sub backbutt_DoubleClick(sender As Object, e As EventArgs) Handles backbutt.DoubleClick
        min = minbox.Text

        If hrbox.Text = "0" And minbox.Text = "0" Then

        Else
            minbox.Text = min - 1
        End If
    End Sub
    Private Sub backbutt_MouseHover(sender As Object, e As EventArgs) Handles backbutt.MouseHover
        backbutt.BackColor = Color.Gold
    End Sub
    Private Sub backbutt_MouseLeave(sender As Object, e As EventArgs) Handles backbutt.MouseLeave
        backbutt.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Has no upper check here; reaching 60 is carried into the hours by minbox_TextChanged.
    ''' </summary>
    Private Sub nextbutt_Click(sender As Object, e As EventArgs) Handles nextbutt.Click
        min = minbox.Text
        minbox.Text = min + 1
    End Sub
    Private Sub nextbutt_DoubleClick(sender As Object, e As EventArgs) Handles nextbutt.DoubleClick
        min = minbox.Text
        minbox.Text = min + 1
    End Sub
    Private Sub nextbutt_MouseHover(sender As Object, e As EventArgs) Handles nextbutt.MouseHover
        nextbutt.BackColor = Color.Gold
    End Sub
    Private Sub nextbutt_MouseLeave(sender As Object, e As EventArgs) Handles nextbutt.MouseLeave
        nextbutt.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' 60 or more adds an hour and resets minutes to 0 (1 and 60 become 2 and 0); below zero
    ''' borrows an hour and sets 59 (2 and -1 become 1 and 59) unless the hours read "0". Writing
    ''' minbox here re-enters this handler, which then stops because the new value is in range.
    ''' Conversion errors, such as empty or non-numeric text, are swallowed and leave the boxes as
    ''' typed.
    ''' </summary>
    Private Sub minbox_TextChanged(sender As Object, e As EventArgs) Handles minbox.TextChanged
        Try
            min = minbox.Text
            hr = hrbox.Text

            If min > 60 Or min = 60 Then
                hrbox.Text = hr + 1
                minbox.Text = "0"
            ElseIf min < 0 Then
                If Not hrbox.Text = "0" Then
                    hrbox.Text = hr - 1
                    minbox.Text = "59"
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes Main rather than this form.
    ''' </summary>
    Private Sub closebutt_Click_1(sender As Object, e As EventArgs) Handles closebutt.Click
        Main.Close()
    End Sub

    ''' <summary>
    ''' Closes this form before showing Main.
    ''' </summary>
    Private Sub menubutt_Click(sender As Object, e As EventArgs) Handles menubutt.Click
        Me.Close()
        Main.Show()
    End Sub

    Private Sub menubutt_MouseHover(sender As Object, e As EventArgs) Handles menubutt.MouseHover
        menubutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub menubutt_MouseLeave(sender As Object, e As EventArgs) Handles menubutt.MouseLeave
        menubutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    Private Sub closebutt_MouseHover(sender As Object, e As EventArgs) Handles closebutt.MouseHover
        closebutt.BackColor = Color.FromArgb(100, 100, 100)
    End Sub

    Private Sub closebutt_MouseLeave(sender As Object, e As EventArgs) Handles closebutt.MouseLeave
        closebutt.BackColor = Color.FromArgb(32, 32, 32)
    End Sub

    ''' <summary>
    ''' This and the following link handlers open a web page through Process.Start, which hands the
    ''' address to the system's default handler.
    ''' </summary>
    Private Sub youtube_butt_Click(sender As Object, e As EventArgs) Handles youtube_butt.Click
        Process.Start("https://www.youtube.com/user/SampleChannel")
    End Sub

    Private Sub blogger_butt_Click(sender As Object, e As EventArgs) Handles blogger_butt.Click
        Process.Start("https://blog.example")
    End Sub

    Private Sub facebook_butt_Click(sender As Object, e As EventArgs) Handles facebook_butt.Click
        Process.Start("https://www.facebook.com/samplepage")
    End Sub

    Private Sub twitter_butt_Click(sender As Object, e As EventArgs) Handles twitter_butt.Click
        Process.Start("https://twitter.com/SampleAuthor")
    End Sub

    Private Sub share_lab_Click(sender As Object, e As EventArgs) Handles share_lab.Click, share_pic.Click, share_butt.Click
        Process.Start("https://www.facebook.com/sharer/sharer.php?u=https://blog.example/p/automatic-shutdown.html")
    End Sub

    Private Sub settinglink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles settinglink.LinkClicked
        setting.Show()
    End Sub

    Private Sub credit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles creditlink.LinkClicked
        Credit.Show()
    End Sub

    Private Sub updatelink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles updatelink.LinkClicked
        ' Sets updater.trigger to "forced" before showing the updater modally; ShowDialog blocks
        ' until that dialog closes.
        updater.trigger.Text = "forced"
        updater.ShowDialog()
    End Sub


End Class
