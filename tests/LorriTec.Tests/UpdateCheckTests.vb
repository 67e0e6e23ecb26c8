Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Each test points update_url at a local HTTP listener and checks Form1.version and the boxes
''' titled "LorriTec Updater".
''' </summary>
Public Class UpdateCheckTests

    ''' <summary>
    ''' Serves version on 127.0.0.1 and points update_url at it; Nothing serves a port that is closed.
    ''' </summary>
    Private Shared Function Serve(version As String) As HttpListener
        ' Port 0 lets the system pick a free loopback port. The probe is stopped so the listener
        ' can take that port, or so the port is left closed when version is Nothing.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Settings.update_url = $"http://127.0.0.1:{port}/measurements_updater.txt"
        If version Is Nothing Then Return Nothing
        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        listener.Start()
        ' The listener and version travel as the async state, and Answer re-arms the wait for each
        ' request.
        listener.BeginGetContext(AddressOf Answer, Tuple.Create(listener, version))
        Return listener
    End Function

    ''' <summary>
    ''' Re-arming comes before writing, so the next request is also served. Every request gets the
    ''' same body, whatever its path. Dispose at the end of Using stops the listener, and the
    ''' exceptions this raises end the chain quietly.
    ''' </summary>
    Private Shared Sub Answer(result As IAsyncResult)
        Dim state = CType(result.AsyncState, Tuple(Of HttpListener, String))
        Try
            Dim context = state.Item1.EndGetContext(result)
            state.Item1.BeginGetContext(AddressOf Answer, state)
            Dim body = Text.Encoding.UTF8.GetBytes(state.Item2)
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
        End Try
    End Sub

    <Fact>
    Sub ManualCheckShowsTheNewVersionAndAsksToUpdate()
        ' Appending "1" always yields a string unlike the running version, such as 1.2 becoming
        ' 1.21. The version label shows it, and the updater asks a question ("No Yes").
        Using server = Serve(ProgramVersion & "1")
            OnOwnThread(
                Sub()
                    Dim boxes = AnswerBoxes("LorriTec Updater")
                    Dim page = Pages.Credit
                    page.Show()
                    Click(page.checkupdatebutt)
                    Assert.Equal(ProgramVersion & "1", Pages.Form1.version.Text)
                    Assert.Equal({"No Yes"}, boxes)
                End Sub)
        End Using
    End Sub

    <Fact>
    Sub AutomaticCheckAtStartShowsTheNewVersionAndAsksToUpdate()
        ' On, so Form1_Load shows the updater. Its check replies later, so messages are pumped
        ' until a box appears.
        Settings.auto_update = "True"
        Using server = Serve(ProgramVersion & "1")
            OnOwnThread(
                Sub()
                    Dim boxes = AnswerBoxes("LorriTec Updater")
                    Pages.Form1.Show()
                    PumpUntil(Function() boxes.Count > 0)
                    Assert.Equal(ProgramVersion & "1", Pages.Form1.version.Text)
                    Assert.Equal({"No Yes"}, boxes)
                End Sub)
        End Using
    End Sub

    <Fact>
    Sub SameVersionOnlyTheManualCheckSpeaks()
        Settings.auto_update = "True"
        ' Served as a text file often is, with a line break after the version.
        Using server = Serve(ProgramVersion & vbLf)
            OnOwnThread(
                Sub()
                    Dim boxes = AnswerBoxes("LorriTec Updater")
                    Pages.Form1.Show()
                    ' Waits until the updater has closed. The version label must match
                    ' ProgramVersion without the served line break, and the automatic check raises
                    ' no box.
                    PumpUntil(Function() Not Application.OpenForms.OfType(Of LorriTec.updater).Any())
                    Assert.Equal(ProgramVersion, Pages.Form1.version.Text)
                    Assert.Empty(boxes)

                    ' The manual check of the same version reports with a single "OK" box.
                    Click(Pages.Form1.creditbutt)
                    Click(Pages.Credit.checkupdatebutt)
                    Assert.Equal({"OK"}, boxes)
                End Sub)
        End Using
    End Sub

    <Fact>
    Sub NoServerBothChecksEndSilently()
        Settings.auto_update = "True"
        ' The port is left closed. Both the automatic and the manual check end with no box, and
        ' the version label stays empty.
        Serve(Nothing)
        OnOwnThread(
            Sub()
                Dim boxes = AnswerBoxes("LorriTec Updater")
                Pages.Form1.Show()
                PumpUntil(Function() Not Application.OpenForms.OfType(Of LorriTec.updater).Any())
                Click(Pages.Credit.checkupdatebutt)
                Assert.Equal("", Pages.Form1.version.Text)
                Assert.Empty(boxes)
            End Sub)
    End Sub
End Class
