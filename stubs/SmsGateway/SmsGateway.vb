' Stand-in for the SMS gateway that SendSMS1 (Module1) sends to over HTTP, which this machine cannot
' reach: an HttpListener on 127.0.0.1 at the port of the gateway address (EGRAMSEVAK_SMS_URL, else
' http://127.0.0.1:8765/sendsms). A GET on that address's path with mobiles, message and sender is a
' message: it is recorded (Messages, and a line in the log file when one is given) and answered with
' its number, as a gateway answers with a message id. "/" answers as the host's home page
' (CheckForInternetConnection asks it); any other path is not found.
' Beside the program: mono SmsGateway.exe [log file] (built from SmsGateway.vbproj); Ctrl+C stops it.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

Public NotInheritable Class SmsGateway
    Implements IDisposable

    Public Const DefaultUrl As String = "http://127.0.0.1:8765/sendsms"

    ''' <summary>One message as the gateway received it.</summary>
    Public NotInheritable Class SmsMessage
        Public Mobile As String
        Public Text As String
        Public Sender As String
        Public Received As Date
    End Class

    Public Event MessageReceived(ByVal message As SmsMessage)

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly sendPath As String
    Private ReadOnly logFile As String
    Private ReadOnly received As New List(Of SmsMessage)
    Private ReadOnly worker As Thread

    ''' <summary>Listens on 127.0.0.1 at url's port from now until Dispose.</summary>
    Public Sub New(ByVal url As String, Optional ByVal logFile As String = Nothing)
        Dim address As New Uri(url)
        sendPath = address.AbsolutePath
        Me.logFile = logFile
        listener.Prefixes.Add("http://127.0.0.1:" & address.Port & "/")
        listener.Start()
        worker = New Thread(AddressOf Serve) With {.IsBackground = True, .Name = "SMS gateway stand-in"}
        worker.Start()
    End Sub

    ''' <summary>The messages received so far, oldest first.</summary>
    Public ReadOnly Property Messages As List(Of SmsMessage)
        Get
            SyncLock received
                Return New List(Of SmsMessage)(received)
            End SyncLock
        End Get
    End Property

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                ' Dispose stopped the listener.
                Exit While
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                ' The caller went away before its answer was written.
            End Try
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim path As String = context.Request.Url.AbsolutePath
        Dim status As Integer = 200
        Dim body As String
        If String.Equals(path, sendPath, StringComparison.OrdinalIgnoreCase) Then
            Dim query As Dictionary(Of String, String) = ParseQuery(context.Request.RawUrl)
            Dim message As New SmsMessage With {.Mobile = Value(query, "mobiles"), .Text = Value(query, "message"), .Sender = Value(query, "sender"), .Received = Date.Now}
            If message.Mobile = "" OrElse message.Text = "" Then
                status = 400
                body = "ERROR: mobiles and message are required"
            Else
                body = "OK " & Record(message)
            End If
        ElseIf path = "/" Then
            body = "SMS gateway"
        Else
            status = 404
            body = "Not found"
        End If
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/plain; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>Keeps the message and gives its number (1 for the first).</summary>
    Private Function Record(ByVal message As SmsMessage) As Integer
        Dim number As Integer
        SyncLock received
            received.Add(message)
            number = received.Count
            If Not String.IsNullOrEmpty(logFile) Then
                File.AppendAllText(logFile, message.Received.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & message.Mobile & vbTab & message.Sender & vbTab &
                                   message.Text.Replace(vbCr, " ").Replace(vbLf, " ") & Environment.NewLine, New UTF8Encoding(False))
            End If
        End SyncLock
        RaiseEvent MessageReceived(message)
        Return number
    End Function

    ''' <summary>The query of a raw URL, each name and value percent-decoded as UTF-8.</summary>
    Private Shared Function ParseQuery(ByVal rawUrl As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim mark As Integer = rawUrl.IndexOf("?"c)
        If mark < 0 Then Return result
        For Each pair As String In rawUrl.Substring(mark + 1).Split("&"c)
            If pair = "" Then Continue For
            Dim eq As Integer = pair.IndexOf("="c)
            Dim name As String = If(eq < 0, pair, pair.Substring(0, eq))
            Dim value As String = If(eq < 0, "", pair.Substring(eq + 1))
            result(Uri.UnescapeDataString(name.Replace("+"c, " "c))) = Uri.UnescapeDataString(value.Replace("+"c, " "c))
        Next
        Return result
    End Function

    Private Shared Function Value(ByVal query As Dictionary(Of String, String), ByVal name As String) As String
        Dim found As String = Nothing
        If query.TryGetValue(name, found) Then Return found
        Return ""
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If listener.IsListening Then listener.Stop()
        listener.Close()
        worker.Join(2000)
    End Sub

    ''' <summary>Runs the gateway beside the program, at EGRAMSEVAK_SMS_URL (else DefaultUrl).</summary>
    Public Shared Sub Main(ByVal args As String())
        Dim url As String = Environment.GetEnvironmentVariable("EGRAMSEVAK_SMS_URL")
        If String.IsNullOrEmpty(url) Then url = DefaultUrl
        Dim log As String = Path.GetFullPath(If(args.Length > 0, args(0), "sms-gateway.log"))
        Dim gateway As New SmsGateway(url, log)
        AddHandler gateway.MessageReceived, Sub(m) Console.WriteLine(m.Received.ToString("HH:mm:ss") & "  " & m.Mobile & "  [" & m.Sender & "]  " & m.Text)
        Console.WriteLine("SMS gateway stand-in at " & url & ", recording to " & log & " (Ctrl+C stops it)")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
