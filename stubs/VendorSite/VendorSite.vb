' Stand-in for the vendor's web server and for the internet. The program reaches it as its web
' proxy (http_proxy=http://127.0.0.1:<port>/), so every request arrives here with its full
' address. By the request's path:
'   /                              any site's root, the internet check: 200 OK
'   .../EzWagezNewUser.php         free-trial registration: it stands for a licence server, 403
'   .../UpgradeComplete.php        upgrade completion: likewise refused, 403
'   /ApplicationFeedback.php       feedback: appended to mailbox.txt beside this program
'   anything else                  404
' Usage: mono VendorSite.exe [port]   (port 8089 when none is given)
Module VendorSite

    Sub Main(ByVal args() As String)
        Dim Port As Integer = If(args.Length > 0, CInt(args(0)), 8089)
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("VendorSite listening on 127.0.0.1:" & Port)
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Try
                    Serve(Client.GetStream())
                Catch ex As IOException
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Serve(ByVal Stream As NetworkStream)
        Dim Reader As New StreamReader(Stream, Encoding.ASCII)
        Dim RequestLine As String = Reader.ReadLine()
        If RequestLine Is Nothing Then Exit Sub
        Do
            Dim Header As String = Reader.ReadLine()
            If String.IsNullOrEmpty(Header) Then Exit Do
        Loop
        Dim Target As String = RequestLine.Split(" "c)(1)
        Dim Address As Uri = Nothing
        If Not Uri.TryCreate(Target, UriKind.Absolute, Address) Then Address = New Uri(New Uri("http://localhost"), Target)
        Console.WriteLine(RequestLine)

        Dim Path As String = Address.AbsolutePath.ToLowerInvariant()
        If Path = "/" Then
            Answer(Stream, "200 OK", "<html><body>OK</body></html>")
        ElseIf Path.EndsWith("/ezwageznewuser.php") OrElse Path.EndsWith("/upgradecomplete.php") Then
            Answer(Stream, "403 Forbidden", "<html><body>Refused</body></html>")
        ElseIf Path = "/applicationfeedback.php" Then
            Answer(Stream, "200 OK", TakeFeedback(Address.Query))
        Else
            Answer(Stream, "404 Not Found", "<html><body>Not Found</body></html>")
        End If
    End Sub

    ''' <summary>
    ''' Appends the message to the mailbox; the page says it was sent when the e-mail holds "@"
    ''' and the comments are not empty.
    ''' </summary>
    Private Function TakeFeedback(ByVal Query As String) As String
        Dim Fields = Web.HttpUtility.ParseQueryString(Query)
        Dim Message As New StringBuilder
        Message.AppendLine("Date: " & Now.ToString("u"))
        Message.AppendLine("From: " & Fields("firstname") & " " & Fields("lastname"))
        Message.AppendLine("Email: " & Fields("email"))
        Message.AppendLine("Business: " & Fields("trialuser"))
        Message.AppendLine("Employees: " & Fields("userid"))
        Message.AppendLine("Product: " & Fields("productname") & " " & Fields("productid"))
        Message.AppendLine("Comments: " & Fields("comments"))
        File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mailbox.txt"), Message.ToString & vbLf)
        If InStr(Fields("email"), "@") > 0 AndAlso Not String.IsNullOrEmpty(Fields("comments")) Then
            Return "<html><body>Your E-mail has been successfully sent</body></html>"
        End If
        Return "<html><body>Your E-mail could not be sent</body></html>"
    End Function

    Private Sub Answer(ByVal Stream As NetworkStream, ByVal Status As String, ByVal Body As String)
        Dim Content() As Byte = Encoding.UTF8.GetBytes(Body)
        Dim Head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Type: text/html" & vbCrLf & _
            "Content-Length: " & Content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        Stream.Write(Head, 0, Head.Length)
        Stream.Write(Content, 0, Content.Length)
        Stream.Flush()
    End Sub
End Module
