' Stand-in for the vendor's user-registration service (the address in Midenia's RegistrationAddress setting).
' Listens on 127.0.0.1, appends each registration posted to it (form fields, UTF-8) to a file and answers
' that it was received. It issues no licence key.
' Usage: mono Registration.exe [port] [file]   (defaults 8710 and registrations.txt beside the exe)
Imports System.IO
Imports System.Net
Imports System.Text

Module Registration
    Sub Main(ByVal args As String())
        Dim port As String = If(args.Length > 0, args(0), "8710")
        Dim file As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "registrations.txt"))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("registration: listening on http://127.0.0.1:" & port & "/, recording to " & file)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Dim body As String
                Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    body = r.ReadToEnd()
                End Using
                '受け取った項目を1行ずつ記録
                Dim sb As New StringBuilder
                sb.AppendLine("[" & DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") & "] " & ctx.Request.Url.AbsolutePath)
                For Each pair As String In body.Split("&"c)
                    Dim kv As String() = pair.Split(New Char() {"="c}, 2)
                    sb.AppendLine(WebUtility.UrlDecode(kv(0)) & "=" & If(kv.Length > 1, WebUtility.UrlDecode(kv(1)), ""))
                Next
                IO.File.AppendAllText(file, sb.ToString() & Environment.NewLine, New UTF8Encoding(False))
                Dim bytes As Byte() = Encoding.UTF8.GetBytes("受付完了")
                ctx.Response.ContentType = "text/plain; charset=utf-8"
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                ctx.Response.Close()
                Console.WriteLine("200 " & ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath)
            Catch ex As Exception
                ' A request the listener has already answered (for example 411) leaves the next one unharmed.
                Console.WriteLine("error: " & ex.Message)
            End Try
        Loop
    End Sub
End Module
