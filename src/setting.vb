' Backs a settings window that offers four mutually exclusive mode boxes and an automatic-update
' box, and opens the credits and updater forms. Clicking a mode box calls active(), which writes
' either the executable path or an empty string under the current user's Run key, updates
' My.Settings, and then rewrites four text files in the temp folder with the Mode, Startup, Action
' and time settings. Load reads My.Settings back to restore the boxes. A timer is started on mouse
' down and stopped on mouse up to drag the window, and it uses loc and cur as shared baselines.
Imports System.IO
Public Class setting

    ''' <summary>
    ''' Form location and cursor position at the last refresh; mover_Tick moves the form by how far
    ''' the cursor has travelled since then.
    ''' </summary>
    Dim loc As New Point
    Dim cur As New Point(Cursor.Position)
    Dim mode As String
    ''' <summary>
    ''' Each writer is reassigned, written once and closed within a single call of active().
    ''' </summary>
    Dim modeWriter As StreamWriter
    Dim startupWriter As StreamWriter
    Dim actionWriter As StreamWriter
    Dim timeWriter As StreamWriter
    Sub changeall()

    End Sub

    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub


    ''' <summary>
    ''' OpenSubKey returns Nothing if the Run key is missing, and then this call throws
    ''' NullReferenceException. The key is closed once the value is written.
    ''' </summary>
    Public Shared Sub setkey(ByVal Name As String, ByVal Path As String)
        Using runKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(
            "Software\Microsoft\Windows\CurrentVersion\Run", True)
            ' With an empty Path, SetValue still leaves an entry named Name that holds empty data.
            runKey.SetValue(Name, Path, Microsoft.Win32.RegistryValueKind.String)
        End Using
    End Sub
    ''' <summary>
    ''' Every listed branch sets time to "0" and Startup to "non". Only gamer, normal and nuclear
    ''' store their own name as Mode, while "" and mainmenu store "non". A mode outside these five
    ''' leaves the settings unchanged but still rewrites the files.
    ''' </summary>
    Public Sub active()
        ' An empty mode blanks the Run value instead of pointing it at the executable.
        If mode = "" Then
            setkey(Application.ProductName, "")
            My.Settings.Mode = "non"
            My.Settings.time = "0"
            My.Settings.Startup = "non"
        ElseIf mode = "mainmenu" Then
            setkey(Application.ProductName, Application.ExecutablePath)
            My.Settings.Mode = "non"
            My.Settings.time = "0"
            My.Settings.Startup = "non"
        ElseIf mode = "gamer" Then
            setkey(Application.ProductName, Application.ExecutablePath)
            My.Settings.Mode = "gamer"
            My.Settings.time = "0"
            My.Settings.Startup = "non"
        ElseIf mode = "normal" Then
            setkey(Application.ProductName, Application.ExecutablePath)
            My.Settings.Mode = "normal"
            My.Settings.time = "0"
            My.Settings.Startup = "non"
        ElseIf mode = "nuclear" Then
            setkey(Application.ProductName, Application.ExecutablePath)
            My.Settings.Mode = "nuclear"
            My.Settings.time = "0"
            My.Settings.Startup = "non"
        End If


        ' Each file is deleted first, and any failure such as a missing file is ignored. The
        ' AppendText calls below then start from an empty file, so each file holds only the
        ' current value.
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
        ' Action is written as stored, because nothing in this method changes it.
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
    ''' Moves the form by the cursor's travel since the last refresh. For example, loc (100,100),
    ''' cur (150,120) and cursor now at (160,125) give (100-150+160, 100-120+125) = (110,105).
    ''' Refreshing afterwards makes the next tick measure only new movement.
    ''' </summary>
    Private Sub mover_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mover.Tick
        Me.Location = (loc - cur) + Cursor.Position
        refpositions()
    End Sub

    ''' <summary>
    ''' The baselines are taken as the timer starts, so the first tick moves the form by movement
    ''' since the press and not since an older refresh.
    ''' </summary>
    Private Sub me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles namelab.MouseDown, Me.MouseDown
        mover.Start()
        refpositions()
    End Sub


    ''' <summary>
    ''' The refresh after stopping keeps the baselines current for the next press.
    ''' </summary>
    Private Sub me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles namelab.MouseUp, Me.MouseUp
        mover.Stop()
        refpositions()
    End Sub

    Private Sub hidebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hidebutt.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The hide button swaps between two resource images while the pointer is over it.
    ''' </summary>
    Private Sub hidebutt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles hidebutt.MouseHover
        hidebutt.Image = My.Resources.hide_click
    End Sub

    Private Sub hidebutt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles hidebutt.MouseLeave
        hidebutt.Image = My.Resources.hide
    End Sub


    ''' <summary>
    ''' The label and the button share this handler and the hover handlers below, so pointing at
    ''' either one highlights the button.
    ''' </summary>
    Private Sub creditlab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles creditlab.Click, creditbutt.Click
        Credit.Show()
    End Sub

    Private Sub creditbutt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles creditbutt.MouseHover, creditlab.MouseHover
        creditbutt.BackColor = Color.FromArgb(0, 180, 0)
    End Sub

    Private Sub creditbutt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles creditbutt.MouseLeave, creditlab.MouseLeave
        creditbutt.BackColor = Color.FromArgb(48, 48, 48)
    End Sub

    Private Sub setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' After an empty or mainmenu choice the Mode setting holds "non". That value matches none
        ' of these branches and leaves every mode box unchecked.
        mode = My.Settings.Mode
        If mode = "" Then

        ElseIf mode = "mainmenu" Then
            main_check.Checked = True
        ElseIf mode = "gamer" Then
            gamer_check.Checked = True
        ElseIf mode = "normal" Then
            normal_check.Checked = True
        ElseIf mode = "nuclear" Then
            nuclear_check.Checked = True
        End If

        If My.Settings.auto_update = True Then
            updatecheck.Checked = True
        Else
            updatecheck.Checked = False
        End If


    End Sub

    ''' <summary>
    ''' The trigger text is set before ShowDialog, so it is already in place when the updater form
    ''' loads. ShowDialog blocks this form until the updater closes.
    ''' </summary>
    Private Sub updatelab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatelab.Click, updatebutt.Click
        updater.trigger.Text = "forced"
        updater.ShowDialog()
    End Sub

    Private Sub updatebutt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles updatebutt.MouseHover, updatelab.MouseHover
        updatebutt.BackColor = Color.FromArgb(0, 180, 0)
    End Sub

    Private Sub updatebutt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles updatebutt.MouseLeave, updatelab.MouseLeave
        updatebutt.BackColor = Color.FromArgb(48, 48, 48)

    End Sub

    ''' <summary>
    ''' Wired to Click, not CheckedChanged, so setting the other boxes' Checked here does not
    ''' re-enter their handlers. AutoCheck has already toggled the clicked box when Click is raised.
    ''' </summary>
    Private Sub main_check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles main_check.Click
        ' If this click unchecked the box, mode is cleared only when no other box is checked.
        ' Because these handlers and Load leave at most one box checked, that holds after every
        ' uncheck by click.
        If main_check.Checked = True Then
            main_check.Checked = True

            gamer_check.Checked = False
            normal_check.Checked = False
            nuclear_check.Checked = False
            mode = "mainmenu"
            active()
        ElseIf gamer_check.Checked = False AndAlso normal_check.Checked = False AndAlso nuclear_check.Checked = False Then
            mode = ""
            active()
        End If
    End Sub

    ''' <summary>
    ''' This handler follows main_check: checking clears the other three boxes and applies "gamer",
    ''' and unchecking applies the empty mode when nothing else is checked.
    ''' </summary>
    Private Sub gamer_check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gamer_check.Click
        If gamer_check.Checked = True Then
            gamer_check.Checked = True

            main_check.Checked = False
            normal_check.Checked = False
            nuclear_check.Checked = False
            mode = "gamer"
            active()
        Else
            If main_check.Checked = False AndAlso normal_check.Checked = False AndAlso nuclear_check.Checked = False Then
                mode = ""
                active()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same exclusive pattern, applying "normal" when checked.
    ''' </summary>
    Private Sub normal_check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles normal_check.Click
        If normal_check.Checked = True Then
            normal_check.Checked = True
            main_check.Checked = False
            gamer_check.Checked = False
            nuclear_check.Checked = False
            mode = "normal"
            active()
        ElseIf main_check.Checked = False AndAlso gamer_check.Checked = False AndAlso nuclear_check.Checked = False Then
            mode = ""
            active()
        End If
    End Sub


    ''' <summary>
    ''' This is the same exclusive pattern, applying "nuclear" when checked.
    ''' </summary>
    Private Sub nuclear_check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nuclear_check.Click
        If nuclear_check.Checked = True Then
            nuclear_check.Checked = True
            main_check.Checked = False
            gamer_check.Checked = False
            normal_check.Checked = False
            mode = "nuclear"
            active()
        ElseIf main_check.Checked = False AndAlso gamer_check.Checked = False AndAlso normal_check.Checked = False Then
            mode = ""
            active()
        End If
    End Sub

    ''' <summary>
    ''' auto_update receives the string "True" or "False", which Load compares against True. Save
    ''' persists every pending My.Settings change, including those made earlier by active().
    ''' </summary>
    Private Sub updatecheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatecheck.Click
        If updatecheck.Checked = True Then
            My.Settings.auto_update = "True"
        Else
            My.Settings.auto_update = "False"
        End If
        My.Settings.Save()
    End Sub


End Class
