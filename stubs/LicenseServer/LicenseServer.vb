' Stand-in for the licence server, which cannot be had here: it listens on this machine at the
' address that SEOINSERT's setting LicenseServerUrl names (or the one given as its argument) and
' refuses every key it is sent. It holds no keys and accepts none.
Module LicenseServer
    Sub Main(ByVal args As String())
        Dim url As String = If(args.Length > 0, args(0), "http://localhost:8765/license/")
        Dim l As New System.Net.HttpListener
        l.Prefixes.Add(url)
        l.Start()
        Console.WriteLine("licence stand-in listening on " & url)
        Do
            Dim c As System.Net.HttpListenerContext = l.GetContext()
            Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes("NG")
            c.Response.OutputStream.Write(b, 0, b.Length)
            c.Response.Close()
        Loop
    End Sub
End Module
