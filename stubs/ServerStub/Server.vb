' Stand-in for the vendor's licence server and for a Numbers4 results server, which can't be had
' here. One small HTTP program on 127.0.0.1 (port 18089 unless given as the first argument):
'  - .../exelisence.cgi?mode=chk|trans answers as the licence server's page is read by N4Regist, the
'    text of a DIV "mode:result", and always refuses: the result is NG.
'  - /numbers4/results?after=N answers the draws of its own data file (results.txt beside it) whose
'    number is above N, one a line, as N4Download_Lottery reads them.
' Every request is written to standard output.
Public Class Server
    Private ReadOnly listener As New System.Net.HttpListener()
    Private ReadOnly results As String()

    Public Sub New(ByVal port As Integer, ByVal resultsFile As String)
        results = IO.File.ReadAllLines(resultsFile)
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Answer(ByVal result As IAsyncResult)
        Dim context As System.Net.HttpListenerContext
        Try
            context = listener.EndGetContext(result)
        Catch ex As Exception
            Exit Sub
        End Try
        listener.BeginGetContext(AddressOf Answer, Nothing)
        Dim request As System.Net.HttpListenerRequest = context.Request
        Console.WriteLine(request.HttpMethod & " " & request.Url.PathAndQuery)
        Dim body As String
        If request.Url.AbsolutePath.EndsWith("/exelisence.cgi") Then
            body = "<html><body><div>" & request.QueryString("mode") & ":NG</div></body></html>"
        ElseIf request.Url.AbsolutePath = "/numbers4/results" Then
            Dim after As Integer = CInt(Val(request.QueryString("after")))
            body = String.Join(vbLf, results.Where(Function(line) line <> "" AndAlso CInt(line.Split(","c)(0)) > after)) & vbLf
        Else
            context.Response.StatusCode = 404
            body = ""
        End If
        Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(body)
        context.Response.ContentType = "text/html; charset=utf-8"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Public Shared Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 18089)
        Dim server As New Server(port, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "results.txt"))
        Console.WriteLine("ServerStub listening on http://127.0.0.1:" & port & "/")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub
End Class
