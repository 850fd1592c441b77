' Part of the EO.WebBrowser stand-in: one headless Debian Chromium per process, started on first
' use and ended with the process, driven over its DevTools protocol; one page per WebView. Further
' switches come from the appSettings key "ChromiumSwitches".
Imports System.Configuration
Imports System.Drawing
Imports System.Net
Imports System.Net.WebSockets
Imports System.Text
Imports System.Threading
Imports System.Web.Script.Serialization

Namespace EO.WebBrowser

    Friend Module Chromium

        Private browser As Process
        Private profile As String
        Private endpoint As String
        Private ReadOnly Json As New JavaScriptSerializer With {.MaxJsonLength = Integer.MaxValue}

        ''' <summary>A new page (tab) of the one headless Chromium, started on first use.</summary>
        Function OpenPage() As Page
            If browser Is Nothing Then Start()
            Dim request = WebRequest.Create("http://" & endpoint & "/json/new?about:blank")
            request.Method = "PUT"
            Using reader As New IO.StreamReader(request.GetResponse().GetResponseStream())
                Dim target = DirectCast(Json.DeserializeObject(reader.ReadToEnd()), Dictionary(Of String, Object))
                Return New Page(CStr(target("id")), CStr(target("webSocketDebuggerUrl")))
            End Using
        End Function

        Private Sub Start()
            profile = IO.Path.Combine(IO.Path.GetTempPath(), "eo-chromium-" & Guid.NewGuid().ToString("N"))
            Dim switches = "--headless --no-sandbox --disable-gpu --remote-debugging-port=0 --user-data-dir=" & profile &
                " --disable-background-networking --disable-component-update --disable-sync --no-first-run --hide-scrollbars"
            Dim options = EO.WebEngine.EngineOptions.Default.DefaultBrowserOptions
            If options IsNot Nothing AndAlso Not options.EnableWebSecurity Then switches &= " --disable-web-security"
            switches &= " " & ConfigurationManager.AppSettings("ChromiumSwitches")
            browser = Process.Start(New ProcessStartInfo("/usr/bin/chromium", switches & " about:blank") With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
            Do
                Dim line = browser.StandardError.ReadLine()
                If line Is Nothing Then Throw New InvalidOperationException("Chromium ended before it listened for DevTools.")
                If line.StartsWith("DevTools listening on ws://") Then
                    endpoint = line.Substring("DevTools listening on ws://".Length).Split("/"c)(0)
                    Exit Do
                End If
            Loop
            Task.Run(AddressOf browser.StandardError.ReadToEnd)
            Task.Run(AddressOf browser.StandardOutput.ReadToEnd)
            AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf [End]
            AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf [End]
        End Sub

        ' /usr/bin/chromium is a script that starts the browser as its child: end every process of
        ' this profile.
        Private Sub [End](sender As Object, e As EventArgs)
            If browser Is Nothing Then Return
            Process.Start("pkill", "-f " & profile).WaitForExit()
            browser = Nothing
        End Sub

        ''' <summary>One page, spoken to over its own DevTools WebSocket.</summary>
        Friend Class Page
            Private ReadOnly id As String
            Private ReadOnly socket As New ClientWebSocket()
            Private ReadOnly events As New List(Of String)
            Private lastId As Integer

            Sub New(id As String, address As String)
                Me.id = id
                Run(Function() socket.ConnectAsync(New Uri(address), CancellationToken.None))
                [Call]("Page.enable")
            End Sub

            Sub Navigate(url As String)
                events.Clear()
                [Call]("Page.navigate", New Dictionary(Of String, Object) From {{"url", url}})
                WaitFor("Page.loadEventFired")
            End Sub

            Sub Reload()
                events.Clear()
                [Call]("Page.reload")
                WaitFor("Page.loadEventFired")
            End Sub

            Function Evaluate(script As String) As Object
                Dim reply = [Call]("Runtime.evaluate", New Dictionary(Of String, Object) From {{"expression", script}, {"returnByValue", True}})
                If reply.ContainsKey("error") Then
                    Console.Error.WriteLine(Json.Serialize(reply("error")))
                    Return Nothing
                End If
                Dim result = DirectCast(reply("result"), Dictionary(Of String, Object))
                If result.ContainsKey("exceptionDetails") Then
                    Dim details = DirectCast(result("exceptionDetails"), Dictionary(Of String, Object))
                    Dim thrown = DirectCast(details("exception"), Dictionary(Of String, Object))
                    Console.Error.WriteLine(If(thrown.ContainsKey("description"), thrown("description"), details("text")))
                    Return Nothing
                End If
                Dim value = DirectCast(result("result"), Dictionary(Of String, Object))
                Return If(value.ContainsKey("value"), value("value"), Nothing)
            End Function

            Sub SetViewport(size As Size)
                [Call]("Emulation.setDeviceMetricsOverride", New Dictionary(Of String, Object) From {
                    {"width", size.Width}, {"height", size.Height}, {"deviceScaleFactor", 1}, {"mobile", False}})
            End Sub

            ''' <summary>What the page shows; brought to the front first, since Chromium draws no frame
            ''' for a page (tab) kept in the background.</summary>
            Function Capture() As Image
                [Call]("Page.bringToFront")
                Dim reply = [Call]("Page.captureScreenshot", New Dictionary(Of String, Object) From {{"format", "png"}})
                Dim data = CStr(DirectCast(reply("result"), Dictionary(Of String, Object))("data"))
                Return Image.FromStream(New IO.MemoryStream(Convert.FromBase64String(data)))
            End Function

            Sub Close()
                WebRequest.Create("http://" & endpoint & "/json/close/" & id).GetResponse().Close()
            End Sub

            Private Function [Call](method As String, Optional params As Dictionary(Of String, Object) = Nothing) As Dictionary(Of String, Object)
                lastId += 1
                Dim message = Json.Serialize(New Dictionary(Of String, Object) From {{"id", lastId}, {"method", method}, {"params", If(params, New Dictionary(Of String, Object))}})
                Run(Function() socket.SendAsync(New ArraySegment(Of Byte)(Encoding.UTF8.GetBytes(message)), WebSocketMessageType.Text, True, CancellationToken.None))
                Do
                    Dim reply = Receive()
                    If reply.ContainsKey("id") AndAlso CInt(reply("id")) = lastId Then Return reply
                Loop
            End Function

            Private Sub WaitFor(name As String)
                Dim limit = Date.Now.AddSeconds(30)
                Do Until events.Contains(name) OrElse Date.Now > limit
                    Receive()
                Loop
            End Sub

            ''' <summary>The next message; an event's name is kept for WaitFor.</summary>
            Private Function Receive() As Dictionary(Of String, Object)
                Dim buffer(65535) As Byte
                Using all As New IO.MemoryStream()
                    Dim part As WebSocketReceiveResult
                    Do
                        part = Run(Function() socket.ReceiveAsync(New ArraySegment(Of Byte)(buffer), CancellationToken.None))
                        all.Write(buffer, 0, part.Count)
                    Loop Until part.EndOfMessage
                    Dim message = DirectCast(Json.DeserializeObject(Encoding.UTF8.GetString(all.ToArray())), Dictionary(Of String, Object))
                    If message.ContainsKey("method") Then events.Add(CStr(message("method")))
                    Return message
                End Using
            End Function

            ' Waits on a thread-pool thread, away from the Windows Forms synchronization context; a
            ' message that does not come in 30 seconds fails the call rather than freezing the program.
            Private Shared Sub Run(work As Func(Of Task))
                Task.Run(work).Wait()
            End Sub

            Private Shared Function Run(Of T)(work As Func(Of Task(Of T))) As T
                Dim pending = Task.Run(work)
                If Not pending.Wait(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("Chromium's page did not answer in 30 seconds.")
                Return pending.Result
            End Function
        End Class

    End Module

End Namespace
