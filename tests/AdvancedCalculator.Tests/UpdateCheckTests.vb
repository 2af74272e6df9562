''' <summary>
''' Tests the update check in Main's Load against a one-shot HTTP server on this machine, reached by
''' pointing WebRequest's default proxy at it. StartWith must run inside Ui.Run, because it loads a
''' new Main and reads its default windows. The server answers at most one request and records its
''' raw URL, so a null result means no request was made.
''' </summary>
Public Class UpdateCheckTests
    ''' <summary>
    ''' Starts a new Main with the update check set to Check, while a server on this machine, reached
    ''' as the proxy, answers Answer (with Nothing, no server answers); returns the address asked for.
    ''' </summary>
    Private Shared Function StartWith(ByVal Check As String, ByVal Answer As String) As String
        ' Binding port 0 lets the system pick a free port, which is released at once for the proxy
        ' and listener to reuse.
        Dim Probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port = CType(Probe.LocalEndpoint, System.Net.IPEndPoint).Port
        Probe.Stop()
        ' WebClient uses the default proxy, so the request for the vendor's address comes to this
        ' port.
        System.Net.WebRequest.DefaultWebProxy = New System.Net.WebProxy("127.0.0.1", Port)
        Dim Asked As String = Nothing
        Dim Listener As New System.Net.HttpListener()
        If Answer IsNot Nothing Then
            ' A wildcard prefix, because a proxied request names the vendor's host.
            Listener.Prefixes.Add("http://*:" & Port & "/")
            Listener.Start()
            ' Accepts one request asynchronously, leaving the UI thread free to load Main.
            Listener.BeginGetContext(Sub(Result)
                                         Try
                                             Dim Context = Listener.EndGetContext(Result)
                                             ' For a request sent to a proxy the raw URL is the
                                             ' full vendor address, which the tests compare.
                                             Asked = Context.Request.RawUrl
                                             Dim Body = System.Text.Encoding.ASCII.GetBytes(Answer)
                                             Context.Response.OutputStream.Write(Body, 0, Body.Length)
                                             Context.Response.Close()
                                         Catch ex As Exception
                                             ' Closed with no request.
                                         End Try
                                     End Sub, Nothing)
        End If
        ' Discarding the two notice windows makes their Visible reflect this start only.
        MySettings.Default.Startup_Update_Check = Check
        MyProject.Forms.Version_Available = Nothing
        MyProject.Forms.error1 = Nothing
        ' Load and its blocking download run here, before NewMain returns.
        Ui.NewMain()
        ' Restores No so later tests make no request.
        MySettings.Default.Startup_Update_Check = "No"
        ' Closing also aborts a pending wait, whose EndGetContext then throws into the empty
        ' Catch.
        Listener.Close()
        Return Asked
    End Function

    <Fact>
    Public Sub NewerVersionShowsTheNoticeInTheTheme()
        Ui.Run(Sub()
                   MySettings.Default.Theme = "Nano"
                   Assert.Equal("http://software-vendor.example/advanced-calculator/version.txt", StartWith("Yes", "2.1.0.0" & vbLf))
                   Assert.True(MyProject.Forms.Version_Available.Visible)
                   Assert.Equal(Color.YellowGreen, MyProject.Forms.Version_Available.BackColor)
                   Assert.False(MyProject.Forms.error1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SameVersionShowsNothing()
        Ui.Run(Sub()
                   ' A request is made, but the same version shows neither window.
                   Assert.NotNull(StartWith("Yes", "2.0.0.2"))
                   Assert.False(MyProject.Forms.Version_Available.Visible)
                   Assert.False(MyProject.Forms.error1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub NoAnswerShowsTheErrorWindow()
        Ui.Run(Sub()
                   ' With no listener the connection fails, and Load shows error1.
                   StartWith("Yes", Nothing)
                   Assert.True(MyProject.Forms.error1.Visible)
                   Assert.False(MyProject.Forms.Version_Available.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub NoMakesNoRequest()
        Ui.Run(Sub()
                   ' With the check off, no request reaches the server.
                   Assert.Null(StartWith("No", "2.1.0.0"))
                   Assert.False(MyProject.Forms.Version_Available.Visible)
                   Assert.False(MyProject.Forms.error1.Visible)
               End Sub)
    End Sub
End Class
