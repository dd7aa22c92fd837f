' Stand-in for the program's signal server, which cannot be had here. Written from the messages
' the client (src/TallalioSignal.Signal.vb, TallalioSignal.LogAndVersion.vb) sends and the one reply it handles:
'   訊號連線|<LoginID>|<True/False>|      on open                 -> printed only
'   New訊號|<LoginID>|date,time,strategy,qty,avg                  -> printed, passed on to the other clients
'   訊號關閉                                                       -> printed only
'   訊號版本|                                                      -> answered 訊號版本|<version>|<note>|<note>...
' Usage: SignalServer [port] [versionFile]   (port 8080, versionFile version.txt in the current directory)
' Listens on http://127.0.0.1:<port>/ only. Needs .NET (Mono's HttpListener cannot accept WebSockets).

Module Program

    ' The version the client itself shows (Label_Version), sent when the version file cannot be read,
    ' so the client flags no newer version.
    Private Const FallbackVersionReply As String = "訊號版本|V1.01.01|"

    Private NotInheritable Class Client
        Public ReadOnly Id As Integer
        Public ReadOnly Socket As WebSocket
        ' A WebSocket allows one send at a time; replies and messages passed on from other clients can meet.
        Public ReadOnly SendGate As New SemaphoreSlim(1, 1)

        Public Sub New(id As Integer, socket As WebSocket)
            Me.Id = id
            Me.Socket = socket
        End Sub
    End Class

    Private ReadOnly Clients As New ConcurrentDictionary(Of Integer, Client)
    Private ReadOnly Handlers As New ConcurrentDictionary(Of Task, Boolean)
    Private ReadOnly Utf8 As New UTF8Encoding(False)
    Private NextId As Integer
    Private VersionFile As String

    Function Main(args As String()) As Integer
        Console.OutputEncoding = Utf8

        Dim port As Integer = 8080
        If args.Length > 0 AndAlso Not (Integer.TryParse(args(0), port) AndAlso port > 0 AndAlso port < 65536) Then
            Console.Error.WriteLine("usage: SignalServer [port] [versionFile]")
            Return 2
        End If
        VersionFile = Path.GetFullPath(If(args.Length > 1, args(1), "version.txt"))

        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://127.0.0.1:{port}/")
        Try
            listener.Start()
        Catch ex As HttpListenerException
            Console.Error.WriteLine($"cannot listen on 127.0.0.1:{port}: {ex.Message}")
            Return 1
        End Try

        Using stopping As New CancellationTokenSource()
            Dim onSignal As Action(Of PosixSignalContext) =
                Sub(ctx)
                    ctx.Cancel = True
                    stopping.Cancel()
                End Sub
            Using sigInt = PosixSignalRegistration.Create(PosixSignal.SIGINT, onSignal),
                  sigTerm = PosixSignalRegistration.Create(PosixSignal.SIGTERM, onSignal)

                Log($"listening on ws://127.0.0.1:{port}/  version file: {VersionFile}")
                AcceptLoop(listener, stopping.Token).GetAwaiter().GetResult()

                Log("stopping")
                CloseAllAsync().GetAwaiter().GetResult()
            End Using
        End Using
        listener.Close()
        Log("stopped")
        Return 0
    End Function

    Private Async Function AcceptLoop(listener As HttpListener, stopping As CancellationToken) As Task
        ' Stopping leaves the pending accept as it is: HttpListener.Stop would cut the open
        ' connections before CloseAllAsync has sent them a close frame.
        Dim stopped = Task.Delay(Timeout.Infinite, stopping)
        While True
            Dim context As HttpListenerContext
            Dim accepting = listener.GetContextAsync()
            If Await Task.WhenAny(accepting, stopped) Is stopped Then Exit While
            Try
                context = Await accepting
            Catch ex As HttpListenerException
                Log($"accept failed: {ex.Message}")
                Continue While
            End Try

            If Not context.Request.IsWebSocketRequest Then
                context.Response.StatusCode = 400
                context.Response.Close()
                Continue While
            End If

            Dim id = Interlocked.Increment(NextId)
            Dim handler = Task.Run(Function() HandleClient(id, context))
            Handlers.TryAdd(handler, True)
            Dim unused = handler.ContinueWith(Sub(t) Handlers.TryRemove(t, Nothing))
        End While
    End Function

    Private Async Function HandleClient(id As Integer, context As HttpListenerContext) As Task
        Dim remote = context.Request.RemoteEndPoint
        Dim socket As WebSocket
        Try
            socket = (Await context.AcceptWebSocketAsync(Nothing)).WebSocket
        Catch ex As Exception
            Log($"#{id} handshake failed from {remote}: {ex.Message}")
            Return
        End Try

        Dim client As New Client(id, socket)
        Clients(id) = client
        Log($"#{id} connected from {remote} ({Clients.Count} connected)")
        Try
            Do
                Dim message = Await ReceiveTextAsync(socket)
                If message Is Nothing Then Exit Do
                Log($"#{id} < {message}")

                Select Case message.Split("|"c)(0)
                    Case "訊號版本"
                        Await SendAsync(client, BuildVersionReply())
                    Case "New訊號"
                        For Each other In Clients.Values
                            If other.Id <> id Then Await SendAsync(other, message)
                        Next
                End Select
            Loop
        Catch ex As Exception When TypeOf ex Is WebSocketException OrElse TypeOf ex Is ObjectDisposedException
            Log($"#{id} connection error: {ex.Message}")
        Finally
            Clients.TryRemove(id, Nothing)
            Log($"#{id} disconnected ({socket.CloseStatus?.ToString()} {socket.CloseStatusDescription}) ({Clients.Count} connected)")
            socket.Dispose()
        End Try
    End Function

    ' Returns one whole text message (frames joined up to EndOfMessage), or Nothing once the client closes.
    ' Binary messages are not sent by the client; they are skipped.
    Private Async Function ReceiveTextAsync(socket As WebSocket) As Task(Of String)
        Dim buffer(4095) As Byte
        Using message As New MemoryStream()
            Do
                Dim result = Await socket.ReceiveAsync(New ArraySegment(Of Byte)(buffer), CancellationToken.None)
                If result.MessageType = WebSocketMessageType.Close Then
                    If socket.State = WebSocketState.CloseReceived Then
                        Await socket.CloseOutputAsync(WebSocketCloseStatus.NormalClosure, "", CancellationToken.None)
                    End If
                    Return Nothing
                End If
                message.Write(buffer, 0, result.Count)
                If result.EndOfMessage Then
                    If result.MessageType = WebSocketMessageType.Text Then Return Utf8.GetString(message.ToArray())
                    message.SetLength(0)
                End If
            Loop
        End Using
    End Function

    Private Async Function SendAsync(client As Client, message As String) As Task
        Await client.SendGate.WaitAsync()
        Try
            If client.Socket.State <> WebSocketState.Open Then Return
            Await client.Socket.SendAsync(New ArraySegment(Of Byte)(Utf8.GetBytes(message)), WebSocketMessageType.Text, True, CancellationToken.None)
            Log($"#{client.Id} > {message}")
        Catch ex As Exception When TypeOf ex Is WebSocketException OrElse TypeOf ex Is ObjectDisposedException
            Log($"#{client.Id} send failed: {ex.Message}")
        Finally
            client.SendGate.Release()
        End Try
    End Function

    ' 訊號版本|<version>|<note>|<note>... from the version file, read anew for each request:
    ' the first non-empty line is the version, the lines after it are the notes (trailing empty lines dropped).
    Private Function BuildVersionReply() As String
        Dim lines As String()
        Try
            lines = File.ReadAllLines(VersionFile, Utf8)
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            Log($"version file not read ({ex.Message}); replying with the client's own version")
            Return FallbackVersionReply
        End Try

        Dim first = Array.FindIndex(lines, Function(l) l.Trim() <> "")
        If first < 0 Then
            Log($"version file {VersionFile} is empty; replying with the client's own version")
            Return FallbackVersionReply
        End If
        Dim last = Array.FindLastIndex(lines, Function(l) l.Trim() <> "")
        Dim fields As New List(Of String) From {"訊號版本", lines(first).Trim()}
        For i = first + 1 To last
            fields.Add(lines(i))
        Next
        Return String.Join("|", fields)
    End Function

    ' On stop: a close frame to every client, then a short wait for their handlers to finish.
    Private Async Function CloseAllAsync() As Task
        For Each client In Clients.Values
            Await client.SendGate.WaitAsync()
            Try
                If client.Socket.State = WebSocketState.Open Then
                    Using timeout As New CancellationTokenSource(2000)
                        Await client.Socket.CloseOutputAsync(WebSocketCloseStatus.EndpointUnavailable, "server stopping", timeout.Token)
                    End Using
                End If
            Catch ex As Exception
                client.Socket.Abort()
            Finally
                client.SendGate.Release()
            End Try
        Next
        Dim all = Task.WhenAll(Handlers.Keys)
        If Await Task.WhenAny(all, Task.Delay(3000)) IsNot all Then
            For Each client In Clients.Values
                client.Socket.Abort()
            Next
        End If
    End Function

    Private ReadOnly LogLock As New Object()

    Private Sub Log(text As String)
        SyncLock LogLock
            Console.Out.WriteLine($"{DateTime.Now:yyyy/MM/dd HH:mm:ss.fff} {text}")
            Console.Out.Flush()
        End SyncLock
    End Sub

End Module
