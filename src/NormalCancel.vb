Public Class NormalCancel
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Window location captured at the last drag step; used with cur so each Mover tick moves the
    ''' form by the cursor's movement since that step.
    ''' </summary>
    Dim loc As Point = New Point
    Dim cur As Point = New Point(Cursor.Position)
    ''' <summary>
    ''' Hours, minutes and seconds read from the label texts through implicit string-to-Double
    ''' conversion, so the labels must hold numbers.
    ''' </summary>
    Dim hr As Double
    Dim min As Double
    Dim sec As Double


    'Drop shadow around the borderless window

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim param As CreateParams = MyBase.CreateParams
            ' ORing the flag onto the base value keeps every class style the base form already
            ' sets.
            param.ClassStyle = param.ClassStyle Or &H20000
            Return param
        End Get
    End Property

    ''' <summary>
    ''' Resets the drag baseline after every move, so the next tick adds only the new cursor
    ''' movement.
    ''' </summary>
    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub

    'MOVING THE WINDOW

    Private Sub mover_Tick(sender As Object, e As EventArgs) Handles Mover.Tick
        ' Example: loc (100,100), cur (50,50), cursor now at (60,55) gives a new location of
        ' (110,105).
        Me.Location = loc - cur + Cursor.Position
        refpositions()
    End Sub

    Private Sub me_MouseDown(sender As Object, e As MouseEventArgs) Handles timeleftlab.MouseDown, Me.MouseDown
        ' The baseline is taken when the button goes down, so the first tick moves the window by
        ' zero.
        Mover.Start()
        refpositions()
    End Sub

    Private Sub me_MouseUp(sender As Object, e As MouseEventArgs) Handles timeleftlab.MouseUp, Me.MouseUp
        Mover.Stop()
        refpositions()
    End Sub

    'MOVING THE WINDOW

    'WINDOW BUTTONS
    Private Sub hidebutt_Click(sender As Object, e As EventArgs) Handles hidebutt.Click
        Me.Hide()
        ' The `normal` form's Con control is shown while this window is hidden.
        normal.Con.Visible = True
    End Sub

    Private Sub hidebutt_MouseHover(sender As Object, e As EventArgs) Handles hidebutt.MouseHover
        hidebutt.Image = My.Resources.hide_click
    End Sub

    Private Sub hidebutt_MouseLeave(sender As Object, e As EventArgs) Handles hidebutt.MouseLeave
        hidebutt.Image = My.Resources.hide
    End Sub
    'WINDOW BUTTONS

    Private Sub deactivatelab_Click(sender As Object, e As EventArgs) Handles deactivatebutt.Click, deactivatelab.Click
        ' `shutdown -a` aborts a pending Windows shutdown. The app then returns to the screen
        ' named by `state.Text`.
        Shell("shutdown -a", vbHide)
        MsgBox("Activation has been cancelled", MsgBoxStyle.Information, "Message")
        If state.Text = "non" Then
            Main.Show()
        ElseIf state.Text = "gamer" Then
            Gamer.Show()
        ElseIf state.Text = "normal" Then
            normal.Show()
        ElseIf state.Text = "nuclear" Then
            nuclear.Show()
            My.Computer.Audio.Stop()
        End If
        counter.Stop()
        hrlab.Text = "0"
        minlab.Text = "0"
        seclab.Text = "0"
        Me.Hide()
    End Sub

    Private Sub deactivatelab_MouseHover(sender As Object, e As EventArgs) Handles deactivatebutt.MouseHover, deactivatelab.MouseHover
        deactivatebutt.BackColor = Color.FromArgb(0, 180, 0)
    End Sub

    Private Sub deactivatelab_MouseLeave(sender As Object, e As EventArgs) Handles deactivatebutt.MouseLeave, deactivatelab.MouseLeave

        deactivatebutt.BackColor = Color.FromArgb(64, 64, 64)
    End Sub
    'ALARMS

    Private Sub counter_Tick(sender As Object, e As EventArgs) Handles counter.Tick
        ' Only the seconds label is decremented here. Carrying into minutes and hours happens in
        ' the TextChanged handlers that this write sets off.
        sec = seclab.Text
        If hrlab.Text = "0" And minlab.Text = "0" And seclab.Text = "0" Then
            counter.Stop()
        Else
            ' Example: at 0:1:0 the seconds become -1, and seclab_TextChanged turns that into
            ' 0:0:59.
            seclab.Text = sec - 1
        End If
    End Sub

    Private Sub seclab_TextChanged(sender As Object, e As EventArgs) Handles seclab.TextChanged
        sec = seclab.Text
        min = minlab.Text
        hr = hrlab.Text
        ' A negative seconds value means a unit must be borrowed from minutes, or from hours when
        ' minutes are negative too.
        If sec < 0 Then
            If min < 0 Then
                If hr < 0 Then
                    counter.Stop()
                    ' When hours are negative as well, the countdown has run out, so counting
                    ' stops and Main closes for the shutdown and restart actions.
                    If My.Settings.Action = "shutdown" Or My.Settings.Action = "restart" Then
                        Main.Close()
                    End If
                Else
                    hrlab.Text = hr - 1
                    minlab.Text = "59"
                    ' Writing seclab re-enters this handler. At 59 no borrowing happens, so the
                    ' recursion ends.
                    seclab.Text = "59"
                End If
            Else
                ' This write also runs minlab_TextChanged. Example: at 1:0:-1 minutes become -1,
                ' then hours become 0 and minutes 59, and the seconds are set to 59, giving
                ' 0:59:59.
                minlab.Text = min - 1
                seclab.Text = "59"
            End If
        End If
        'ALARM SETUP
        ' 0:0:0 ends the countdown only while counter runs; a cancel stops it before zeroing the
        ' labels.
        If state.Text = "nuclear" Then
            ' The nuclear alarm sound starts with 55 seconds left. The normal alarm below starts
            ' at 9 seconds.
            If hrlab.Text = "0" And minlab.Text = "0" And seclab.Text = "55" Then
                My.Computer.Audio.Play(My.Resources.NukeAlarm, AudioPlayMode.Background)
            ElseIf hrlab.Text = "0" And minlab.Text = "0" And seclab.Text = "0" And counter.Enabled Then
                nuclear.Show()
                counter.Stop()
                Me.Close()
            End If
        ElseIf state.Text = "normal" Then
            If hrlab.Text = "0" And minlab.Text = "0" And seclab.Text = "9" Then
                My.Computer.Audio.Play(My.Resources.clockalarm, AudioPlayMode.Background)
            ElseIf hrlab.Text = "0" And minlab.Text = "0" And seclab.Text = "0" And counter.Enabled Then
                If My.Settings.Action = "logoff" Then
                    ' `/l /f` logs the user off and forces open applications to close.
                    Shell("shutdown /l /f", vbHide)
                End If
                normal.Show()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub minlab_TextChanged(sender As Object, e As EventArgs) Handles minlab.TextChanged
        min = minlab.Text
        hr = hrlab.Text
        ' Minutes drop below zero only when seclab_TextChanged borrows from them. Hours supply the
        ' 60 minutes unless they are already negative.
        If min < 0 Then
            If Not hr < 0 Then
                hrlab.Text = hr - 1
                minlab.Text = "59"
            End If
        End If
    End Sub

    'ALARMS

End Class
