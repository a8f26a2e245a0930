''' <summary>
''' A small window that the user drags by holding the mouse on the form or its name label, with a
''' close button whose image changes on hover and several clickable items that each open a web
''' address. Pressing the mouse starts the mover timer and snapshots the form location and cursor
''' position. Each tick shifts the form by the cursor's movement since the last snapshot, then
''' snapshots again. Releasing the mouse stops the timer.
''' </summary>
Public Class Credit
    Private loc As New Point()
    Private cur As New Point(Cursor.Position)

    Private Sub refpositions()
        loc = Me.Location
        cur = Windows.Forms.Cursor.Position
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the Win32 CS_DROPSHADOW class style, so the window is drawn with a drop shadow.
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property

    Private Sub mover_Tick(sender As Object, e As EventArgs) Handles mover.Tick
        ' Moves the form by the cursor's change since the last tick. Example: loc (100,100), cur
        ' (150,120), cursor now (160,125) gives (110,105).
        Me.Location = loc - cur + Cursor.Position
        ' Re-snapshots so the next tick counts only new movement; without this the same offset
        ' would be added again on every tick.
        refpositions()
    End Sub
    Private Sub me_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown, namelab.MouseDown
        mover.Start()
        ' Snapshot taken at the press, so the first tick measures from the press point.
        refpositions()
    End Sub
    Private Sub me_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp, namelab.MouseUp
        mover.Stop()
        refpositions()
    End Sub
    Private Sub hidebutt_Click(sender As Object, e As EventArgs) Handles hidebutt.Click
        Me.Close()
    End Sub
    Private Sub hidebutt_MouseHover(sender As Object, e As EventArgs) Handles hidebutt.MouseHover
        hidebutt.Image = My.Resources.hide_click
    End Sub
    Private Sub hidebutt_MouseLeave(sender As Object, e As EventArgs) Handles hidebutt.MouseLeave
        hidebutt.Image = My.Resources.hide
    End Sub


    Private Sub bloglink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles bloglink.LinkClicked
        Process.Start("http://software-blog.example/p/automatic-shutdown.html")
    End Sub

    Private Sub melrolin_logo_Click(sender As Object, e As EventArgs) Handles melrolin_logo.Click
        Process.Start("https://software-blog.example")
    End Sub

    ''' <summary>
    ''' Picture, label and button share one handler, so clicking any of the three opens the same
    ''' page.
    ''' </summary>
    Private Sub fb_lab_Click(sender As Object, e As EventArgs) Handles fb_pic.Click, fb_lab.Click, fb_butt.Click
        Process.Start("https://www.facebook.com/examplesoftware")
    End Sub

    Private Sub youtube_lab_Click(sender As Object, e As EventArgs) Handles youtube_butt.Click, youtube_pic.Click, youtube_lab.Click
        Process.Start("https://www.youtube.com/user/ExampleSoftware")
    End Sub

    Private Sub dev_twitter_lab_Click(sender As Object, e As EventArgs) Handles dev_twitter_butt.Click, dev_twitter_lab.Click, dev_twitter_pic.Click
        Process.Start("https://twitter.com/ExampleDeveloper")
    End Sub

    Private Sub blogger_lab_Click(sender As Object, e As EventArgs) Handles blogger_lab.Click, blogger_pic.Click, blogger_butt.Click
        Process.Start("http://software-blog.example/p/downloads.html")
    End Sub

    Private Sub dev_fb_lab_Click(sender As Object, e As EventArgs) Handles dev_fb_lab.Click, dev_fb_pic.Click, dev_fb_butt.Click
        Process.Start("https://www.facebook.com/example.developer")
    End Sub

    Private Sub Credit_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
