''' <summary>
''' Closes itself when the closer timer, started on load, first ticks.
''' </summary>
Public Class hotkey_cancel

    Private Sub hotkey_cancel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        closer.Start()
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        ' Stopped first so the tick fires only once.
        closer.Stop()
        Me.Close()
    End Sub
End Class
