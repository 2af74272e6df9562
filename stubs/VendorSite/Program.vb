''' <summary>
''' A stand-in for the software vendor's web server, so that the update check at start can be tried on
''' this machine: it answers each GET with the file at the request's path under a folder, and 404 when
''' there is none. Usage: mono VendorSite.exe PORT FOLDER, with http_proxy=http://127.0.0.1:PORT set
''' for the program, so that its requests for the vendor's site come here.
''' </summary>
Module Program
    Sub Main(ByVal Args() As String)
        Dim Folder = System.IO.Path.GetFullPath(Args(1))
        Dim Listener As New System.Net.HttpListener()
        ' A wildcard prefix, as requests sent to a proxy name the vendor's host, not this one.
        Listener.Prefixes.Add("http://*:" & Args(0) & "/")
        Listener.Start()
        Console.WriteLine("Serving " & Folder & " on port " & Args(0))
        Do
            Dim Context = Listener.GetContext()
            Dim File = System.IO.Path.Combine(Folder, Uri.UnescapeDataString(Context.Request.Url.AbsolutePath).TrimStart("/"c))
            If System.IO.File.Exists(File) Then
                Dim Body = System.IO.File.ReadAllBytes(File)
                Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Else
                Context.Response.StatusCode = 404
            End If
            Console.WriteLine(Context.Response.StatusCode & " " & Context.Request.Url.AbsolutePath)
            Context.Response.Close()
        Loop
    End Sub
End Module
