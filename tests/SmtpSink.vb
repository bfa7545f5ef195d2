Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Namespace Tests

    ''' <summary>
    ''' A tiny SMTP receiver on 127.0.0.1 (a free port) for the mail tests: it takes the messages
    ''' sent to it, keeping each one's envelope recipients and its raw text, and stops after the
    ''' time given.
    ''' </summary>
    Public Class SmtpSink
        Implements IDisposable

        ''' <summary>
        ''' One accepted message: the addresses from its RCPT TO commands, in the order given, and
        ''' the text sent after DATA with dot-stuffing undone, each line ended by AppendLine.
        ''' </summary>
        Public Class Received
            Public ReadOnly Recipients As New List(Of String)
            Public Data As String = ""
        End Class

        Private ReadOnly _listener As TcpListener
        Private ReadOnly _thread As Thread
        ''' <summary>
        ''' Deadline fixed at construction. Run takes no new connection after it, but a session
        ''' already in Serve goes on until QUIT, end of stream or a read timeout.
        ''' </summary>
        Private ReadOnly _stopAt As Date
        ''' <summary>
        ''' Appended on the accept thread inside SyncLock Messages, so a reader that takes the same
        ''' lock sees only whole messages.
        ''' </summary>
        Public ReadOnly Messages As New List(Of Received)

        Public Sub New(Optional seconds As Integer = 60)
            _stopAt = Now.AddSeconds(seconds)
            ' Port 0 makes the system pick a free loopback port. Port reads the chosen one from
            ' LocalEndpoint, which holds it once Start has run.
            _listener = New TcpListener(IPAddress.Loopback, 0)
            _listener.Start()
            _thread = New Thread(AddressOf Run) With {.IsBackground = True}
            _thread.Start()
        End Sub

        Public ReadOnly Property Port As Integer
            Get
                Return CType(_listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        Private Sub Run()
            Try
                Do While Now < _stopAt
                    ' Pending is polled with a 20 ms sleep, instead of blocking in
                    ' AcceptTcpClient, so the loop sees the deadline. Clients are served one after
                    ' another on this thread.
                    If Not _listener.Pending() Then
                        Thread.Sleep(20)
                        Continue Do
                    End If
                    Using client As TcpClient = _listener.AcceptTcpClient()
                        ' A silent client makes ReadLine throw after 10 seconds. That exception
                        ' reaches the Catch below and ends Run itself, not just this session.
                        client.ReceiveTimeout = 10000
                        Serve(client.GetStream())
                    End Using
                Loop
            Catch ex As Exception
                ' The listener was stopped or the client went away.
            End Try
        End Sub

        Private Sub Serve(stream As NetworkStream)
            Dim reader As New IO.StreamReader(stream, Text.Encoding.ASCII)
            ' AutoFlush sends each reply as soon as it is written, with the CRLF line ends SMTP
            ' clients expect. Without the flush, a client would wait on a reply still in the
            ' buffer.
            Dim writer As New IO.StreamWriter(stream, Text.Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
            writer.WriteLine("220 localhost SMTP sink")
            Dim current As New Received
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim cmd As String = line.ToUpperInvariant()
                If cmd.StartsWith("EHLO") Then
                    writer.WriteLine("250-localhost")
                    writer.WriteLine("250 8BITMIME")
                ElseIf cmd.StartsWith("HELO") OrElse cmd.StartsWith("MAIL FROM") OrElse cmd.StartsWith("RSET") OrElse cmd.StartsWith("NOOP") Then
                    writer.WriteLine("250 OK")
                ElseIf cmd.StartsWith("RCPT TO") Then
                    ' Takes what follows the first colon and strips spaces and angle brackets, so
                    ' "RCPT TO: <x>" records "x".
                    current.Recipients.Add(line.Substring(line.IndexOf(":"c) + 1).Trim().Trim("<"c, ">"c))
                    writer.WriteLine("250 OK")
                ElseIf cmd = "DATA" Then
                    writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                    Dim sb As New Text.StringBuilder
                    Do
                        Dim d As String = reader.ReadLine()
                        If d Is Nothing OrElse d = "." Then Exit Do
                        ' Undoes dot-stuffing: a line the client sent as "..x" is stored as ".x".
                        sb.AppendLine(If(d.StartsWith(".."), d.Substring(1), d))
                    Loop
                    current.Data = sb.ToString()
                    SyncLock Messages
                        Messages.Add(current)
                    End SyncLock
                    current = New Received
                    writer.WriteLine("250 OK queued")
                ElseIf cmd = "QUIT" Then
                    writer.WriteLine("221 Bye")
                    Exit Do
                Else
                    writer.WriteLine("502 Command not implemented")
                End If
            Loop
        End Sub

        ''' <summary>
        ''' The message's text with its base64 and quoted-printable parts decoded, to look for the
        ''' subject, body and attachment in.
        ''' </summary>
        Public Shared Function Decoded(m As Received) As String
            Dim data As String = m.Data.Replace(vbCr, "")
            Dim sb As New Text.StringBuilder(data)
            ' Adds a quoted-printable reading of the whole text. A "=" at a line end is joined to
            ' the next line, and "=3D" becomes "="; other escapes stay encoded.
            sb.AppendLine(data.Replace("=" & vbLf, "").Replace("=3D", "="))
            ' Each block between blank lines is tried as base64, using its lines up to the first
            ' MIME boundary ("--"). Headers and plain text fail to parse and are skipped, so the
            ' result holds the raw text, the quoted-printable reading and every decodable part.
            For Each block In data.Split(New String() {vbLf & vbLf}, StringSplitOptions.None)
                Dim b64 As String = String.Join("", block.Split(vbLf(0)).TakeWhile(Function(l) Not l.StartsWith("--")))
                Try
                    sb.AppendLine(Text.Encoding.UTF8.GetString(Convert.FromBase64String(b64)))
                Catch ex As FormatException
                End Try
            Next
            Return sb.ToString()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Once the listener is stopped, Pending throws on the accept thread, and the Catch in
            ' Run ends the thread.
            _listener.Stop()
        End Sub
    End Class
End Namespace
