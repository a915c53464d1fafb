' Stand-in for the SMS gateway that Branche_props.SMS_Geat points at (sendsms sends there).
' The real gateway is an outside server; this one only records each request and answers OK.
' Usage: smsgateway <port> <log file>
' Listens on http://127.0.0.1:<port>/ and appends one line a request to the log file:
' METHOD <tab> raw URL (path and query) <tab> body
Imports System.IO
Imports System.Net
Imports System.Text

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: smsgateway <port> <log file>")
            Return 2
        End If
        Dim port As Integer = Integer.Parse(args(0))
        Dim logFile As String = args(1)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("smsgateway listening on 127.0.0.1:" & port)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim body As String = ""
            If ctx.Request.HasEntityBody Then
                Using rd As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    body = rd.ReadToEnd()
                End Using
            End If
            Dim line As String = ctx.Request.HttpMethod & vbTab & ctx.Request.RawUrl & vbTab & body.Replace(vbCr, " ").Replace(vbLf, " ")
            File.AppendAllText(logFile, line & Environment.NewLine, New UTF8Encoding(False))
            Dim answer As Byte() = Encoding.UTF8.GetBytes("OK")
            ctx.Response.StatusCode = 200
            ctx.Response.ContentType = "text/plain; charset=utf-8"
            ctx.Response.ContentLength64 = answer.Length
            ctx.Response.OutputStream.Write(answer, 0, answer.Length)
            ctx.Response.Close()
        Loop
    End Function
End Module
