' Checks a settings-defined URL for the latest version number and offers to open the download page
' when that number is newer than the running build. On load the form starts a timer, and the first
' tick picks the silent automatic check or the interactive forced check from the trigger text,
' then closes the form. Both checks fetch the URL, put the fetched text on Main's version label
' and compare it, as a Version, with Application.ProductVersion.
Imports System.Net, System.IO
Public Class updater

    Private Sub updater_Load(sender As Object, e As EventArgs) Handles Me.Load


        'start the delay
        delayer1.Start()
    End Sub

    ''' <summary>
    ''' Stopping the timer first makes this handler run once per load, because the form closes after
    ''' either check.
    ''' </summary>
    Private Sub delayer_Tick(sender As Object, e As EventArgs) Handles delayer1.Tick
        'start the check for the updates
        delayer1.Stop()
        ' Any trigger value other than auto or forced leaves the form open and runs no check.
        If trigger.Text = "auto" Then

            AutoCheckForUpdates()

            Me.Close()

            'start the check for the updates
        ElseIf trigger.Text = "forced" Then

            ForcedCheckForUpdates()

            Me.Close()

        End If

    End Sub
    Sub AutoCheckForUpdates()

        If My.Computer.Network.IsAvailable = True Then

            Try
                Dim request As HttpWebRequest = WebRequest.Create(My.Settings.update_url)
                Dim response As HttpWebResponse = request.GetResponse()
                Dim reader As New StreamReader(response.GetResponseStream())
                ' The response body must hold only a version string such as 2.10.0. Text that New
                ' Version cannot parse throws, and the empty Catch below drops that error
                ' silently.
                Dim latestversion As String = reader.ReadToEnd()
                Dim installedversion As String = Application.ProductVersion
                reader.Close()

                ' The raw text reaches Main's label before parsing, so it shows even when the
                ' comparison then fails.
                Main.version.Text = latestversion

                ' Compared as versions, part by part, so 2.10 is newer than 2.9.
                If New Version(latestversion.Trim()) > New Version(installedversion) Then

                    If MsgBox("The newest version of Automatic Shutdown is already available. Do you want to update now?", MsgBoxStyle.YesNo, "Automatic Shutdown Updater") = vbYes Then

                        Process.Start("http://downloads.example/p/automatic-shutdown.html")

                    End If


                End If


            Catch ex As Exception

            End Try


        End If

    End Sub
    ''' <summary>
    ''' Manual check: unlike AutoCheckForUpdates, it confirms an up-to-date install and reports
    ''' no network or a failed check.
    ''' </summary>
    Sub ForcedCheckForUpdates()

        If My.Computer.Network.IsAvailable = True Then

            Try
                Dim request As HttpWebRequest = WebRequest.Create(My.Settings.update_url)
                Dim response As HttpWebResponse = request.GetResponse()
                Dim reader As New StreamReader(response.GetResponseStream())
                Dim latestversion As String = reader.ReadToEnd()
                Dim installedversion As String = Application.ProductVersion
                reader.Close()
                Main.version.Text = latestversion
                If New Version(latestversion.Trim()) > New Version(installedversion) Then

                    If MsgBox("The newest version of Automatic Shutdown is already available. Do you want to update now?", MsgBoxStyle.YesNo, "Automatic Shutdown Updater") = vbYes Then

                        Process.Start("http://downloads.example/p/automatic-shutdown.html")

                    End If

                Else

                    MsgBox("You already use the latest version of Automatic Shutdown now, thank you for keeping up-to-date!", MsgBoxStyle.Information, "Automatic Shutdown Updater")

                End If


            Catch ex As Exception
                ' Reached by request failures and by unparsable version text alike.
                MsgBox("Sorry! Automatic Shutdown could not check for updates: " & ex.Message, MsgBoxStyle.Critical, "Automatic Shutdown Updater")
            End Try

        Else
            MsgBox("Sorry! Your internet connection is unavailable. Please connect to the internet before checking for updates.", MsgBoxStyle.Critical, "Automatic Shutdown Updater")
        End If

    End Sub

End Class
