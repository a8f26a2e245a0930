Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>The update check, against a listener of the test's own on 127.0.0.1.</summary>
Public Class UpdateTests

    ''' <summary>
    ''' Binding to port 0 lets the system choose a free port. That port is released and its number
    ''' is used for the HTTP listener's address.
    ''' </summary>
    Private Shared Function FreeAddress() As String
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return "http://127.0.0.1:" & port & "/"
    End Function

    ''' <summary>Serves version as the update file's text and points the setting at it.</summary>
    Private Shared Function Serve(version As String) As HttpListener
        ' Answers every request with the same body. When the listener is stopped, GetContext
        ' throws and the loop ends.
        Dim listener As New HttpListener()
        listener.Prefixes.Add(FreeAddress())
        listener.Start()
        Dim server As New Thread(
            Sub()
                Try
                    While True
                        Dim context = listener.GetContext()
                        Dim body = Text.Encoding.ASCII.GetBytes(version)
                        context.Response.OutputStream.Write(body, 0, body.Length)
                        context.Response.Close()
                    End While
                Catch ex As Exception
                End Try
            End Sub)
        ' A background thread does not keep the test process alive.
        server.IsBackground = True
        server.Start()
        ' The setting is saved before the run starts, so the program's check goes to this
        ' listener.
        Automatic_Shutdown_N.My.MySettings.Default.update_url = listener.Prefixes.Single() & "automaticshutdown_updater.txt"
        Return listener
    End Function

    <Fact>
    Sub AutomaticCheckAtStartShowsANewerVersionAndOffersIt()
        ' A newer minor part of two digits, e.g. 2.16 against 2.6.
        Dim installed = GetType(Automatic_Shutdown_N.Main).Assembly.GetName().Version
        ' With a minor of 6 this serves 2.16. That is numerically newer but sorts below 2.6 as
        ' text, so the test needs a numeric comparison.
        Dim newer = installed.Major & "." & (installed.Minor + 10)
        Using listener = Serve(newer)
            Using app As New ProgramRun(autoUpdate:=True)
                ' Answering No starts no update. The served version still appears in Main's
                ' version label.
                Assert.Equal("The newest version of Automatic Shutdown is already available. Do you want to update now?", app.Answer(Sub()
                                                                                                                                        End Sub, DialogResult.No))
                Assert.Equal(newer, app.Ui(Function() app.Forms.Main.version.Text))
            End Using
        End Using
    End Sub

    <Fact>
    Sub ForcedCheckSaysSoWhenTheServedVersionIsInstalled()
        ' The trailing line feed must not stop the served text from matching the installed
        ' version.
        Using listener = Serve(GetType(Automatic_Shutdown_N.Main).Assembly.GetName().Version.ToString() & vbLf)
            Using app As New ProgramRun()
                Assert.Equal("You already use the latest version of Automatic Shutdown now, thank you for keeping up-to-date!", app.Answer(Sub() ProgramRun.Follow(app.Forms.Main.updatelink)))
            End Using
        End Using
    End Sub

    <Fact>
    Sub ForcedCheckWithNoServerSaysItCouldNotCheck()
        ' The address names a port with nothing listening, so the request fails.
        Automatic_Shutdown_N.My.MySettings.Default.update_url = FreeAddress() & "automaticshutdown_updater.txt"
        Using app As New ProgramRun()
            app.Ui(Sub() ProgramRun.Follow(app.Forms.Main.settinglink))
            Assert.StartsWith("Sorry! Automatic Shutdown could not check for updates: ", app.Answer(Sub() ProgramRun.Click(app.Forms.setting.updatebutt)))
            ' A failed check must not open the updater window.
            Assert.False(app.Ui(Function() app.Forms.updater.Visible))
        End Using
    End Sub
End Class
