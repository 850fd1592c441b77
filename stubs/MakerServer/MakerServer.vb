' Stand-in for the maker's web server, on 127.0.0.1 at the port given first: the version address
' answers an XML document whose first text node is the latest version given second, and the word-cloud
' extension is served from the npm package echarts-wordcloud@1.1.3; anything else is 404. Requests
' come for any host name (the chart page asks for charts.example), one per connection.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module MakerServer

    Sub Main(args As String())
        Dim latest = args(1)
        Dim wordcloud = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "echarts-wordcloud.min.js")
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:" & args(0))
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New IO.StreamReader(stream, Encoding.ASCII)
                Dim target = reader.ReadLine()?.Split(" "c)
                Do While reader.ReadLine() <> ""
                Loop
                Dim body As Byte() = Nothing
                Dim type = ""
                If target Is Nothing OrElse target.Length < 2 Then Continue Do
                Select Case target(1)
                    Case "/datamap/version?productType=dcharts"
                        body = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><version>" & System.Security.SecurityElement.Escape(latest) & "</version>")
                        type = "text/xml"
                    Case "/js/echarts/extension/echarts-wordcloud.min.js"
                        body = IO.File.ReadAllBytes(wordcloud)
                        type = "application/javascript"
                End Select
                Dim head = If(body Is Nothing, "HTTP/1.1 404 Not Found" & vbCrLf & "Content-Length: 0",
                              "HTTP/1.1 200 OK" & vbCrLf & "Content-Type: " & type & vbCrLf & "Content-Length: " & body.Length)
                Dim bytes = Encoding.ASCII.GetBytes(head & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(bytes, 0, bytes.Length)
                If body IsNot Nothing Then stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module
