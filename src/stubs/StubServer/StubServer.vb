' Stand-in for the two outside servers BRITEREL talks to, on the base address of the ServerBase
' setting (src/App.config). Every answer is plain UTF-8 text, one item a line.
'  - Licence server, /KJServer/ShowTheData_KuaiKal: always refuses. It answers the page format
'    evaluate() parses with no entries, so the program's own rule for an unlicensed copy applies.
'  - Account server behind 用户登录, /account/...: signs in any non-empty name and password,
'    answers unpaid, records no payments, serves notice.txt, keeps bound phone numbers in memory.
'  - /setpaid?user=NAME&paid=1 (or 0): for tests only; nothing in the program calls it.
Imports System.Collections.Generic
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Text

Module StubServer
    Private ReadOnly 已付费 As New HashSet(Of String)
    Private ReadOnly 手机 As New Dictionary(Of String, String)

    ' Started by the tests with the argument "tests", it ends when its standard input closes,
    ' that is when the test run that started it ends.
    Sub Main(args As String())
        If args.Length > 0 Then
            Dim t As New Threading.Thread(Sub()
                                              Console.In.ReadToEnd()
                                              Environment.Exit(0)
                                          End Sub) With {.IsBackground = True}
            t.Start()
        End If
        Dim listener As New HttpListener
        listener.Prefixes.Add(ConfigurationManager.AppSettings("ServerBase") & "/")
        listener.Start()
        Console.WriteLine("StubServer listening on " & ConfigurationManager.AppSettings("ServerBase"))
        Do
            Dim ctx = listener.GetContext()
            Dim answer = 回答(ctx.Request.Url.AbsolutePath, 参数(ctx.Request.Url.Query))
            Dim bytes = Encoding.UTF8.GetBytes(answer)
            ' Mono answers some requests itself (a POST without a body gets 411) and closes them.
            Try
                ctx.Response.ContentType = "text/plain; charset=utf-8"
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                ctx.Response.Close()
            Catch ex As ObjectDisposedException
            End Try
        Loop
    End Sub

    ' Query string, decoded as UTF-8.
    Private Function 参数(query As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each p In query.TrimStart("?"c).Split("&"c)
            Dim kv = p.Split(New Char() {"="c}, 2)
            If kv.Length = 2 Then d(Uri.UnescapeDataString(kv(0))) = Uri.UnescapeDataString(kv(1).Replace("+", " "))
        Next
        Return d
    End Function

    Private Function 回答(路径 As String, q As Dictionary(Of String, String)) As String
        Dim user As String = If(q.ContainsKey("user"), q("user"), "")
        Dim pwd As String = If(q.ContainsKey("pwd"), q("pwd"), "")
        Select Case 路径
            Case "/KJServer/ShowTheData_KuaiKal"
                Return "<html><body><!------><!--===========--></body></html>"
            Case "/account/notice"
                Return File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "notice.txt"), Encoding.UTF8).TrimEnd()
            Case "/setpaid"
                If q.ContainsKey("paid") AndAlso q("paid") = "1" Then 已付费.Add(user) Else 已付费.Remove(user)
                Return "OK"
        End Select
        If user = "" OrElse pwd = "" Then Return "ERR" & vbLf & "name and password must not be empty"
        Select Case 路径
            Case "/account/login"
                ' OK, invitation code, paid flag.
                Return "OK" & vbLf & "INV-" & user & vbLf & If(已付费.Contains(user), "1", "0")
            Case "/account/recharge"
                Return "The stand-in takes no payments; the account stays as it is."
            Case "/account/records"
                Return ""
            Case "/account/bindphone"
                手机(user) = If(q.ContainsKey("phone"), q("phone"), "")
                Return "OK"
        End Select
        Return "ERR" & vbLf & "unknown path " & 路径
    End Function
End Module
