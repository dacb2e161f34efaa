' Stand-in for the suite's update site, a server that can't be had here (README.md, "ToolUtility").
' ToolUtility's DOWNLOAD asks for http://<update site>/WUPDATE/<file> through the proxy that its
' config names (127.0.0.1:18009); this program is that proxy and answers every such request with
' the file of that name in its folder (UpdateSite/ beside it, where the build lays the VATUpdate
' build as eVATUpdate.exe), or 404 where it has none. It writes each request to its log file.
' Start: mono UpdateSite.exe [port] [log file]   (18009 and UpdateSite.log beside it if not given)
Imports System.IO
Imports System.Net

Module Site

    Sub Main(ByVal args() As String)
        Dim xPort As String = If(args.Length > 0, args(0), "18009")
        Dim xLog As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateSite.log"))
        Dim xRoot As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateSite")

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" + xPort + "/")
        listener.Start()
        File.AppendAllText(xLog, "site started on port " + xPort + Environment.NewLine)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim xName As String = ctx.Request.Url.AbsolutePath
            Dim xFile As String = Path.Combine(xRoot, Path.GetFileName(xName))
            If xName.StartsWith("/WUPDATE/", StringComparison.OrdinalIgnoreCase) And File.Exists(xFile) Then
                Dim xBytes() As Byte = File.ReadAllBytes(xFile)
                ctx.Response.ContentType = "application/octet-stream"
                ctx.Response.ContentLength64 = xBytes.Length
                ctx.Response.OutputStream.Write(xBytes, 0, xBytes.Length)
            Else
                ctx.Response.StatusCode = 404
            End If
            File.AppendAllText(xLog, ctx.Request.HttpMethod + " " + ctx.Request.Url.ToString() + " " + ctx.Response.StatusCode.ToString() + Environment.NewLine)
            ctx.Response.Close()
        Loop
    End Sub

End Module
