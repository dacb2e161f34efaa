' Stand-in for the state's e-payment web site, a server that can't be had here (README.md,
' "ePayment"). It serves the pages in www/ (laid into the program folder as ePaymentSite/) on
' 127.0.0.1, draws the captcha equation and checks its answer, and writes what it receives
' (TIN, act, the challan's fields, the captcha answer, the submits) to its log file.
' Start: mono ePaymentSite.exe [port] [log file]   (18008 and ePaymentSite.log beside it if not given)
Imports System.IO
Imports System.Net

Module Site

    Private xRoot As String
    Private xLog As String
    Private xAnswer As Integer = -1
    Private xRnd As New Random()

    Sub Main(ByVal args() As String)
        Dim xPort As String = If(args.Length > 0, args(0), "18008")
        xLog = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ePaymentSite.log"))
        xRoot = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ePaymentSite")

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" + xPort + "/")
        listener.Start()
        WriteLog("site started on port " + xPort)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Serve(ctx)
            Catch ex As Exception
                WriteLog("error " + ex.Message)
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Private Sub Serve(ByVal ctx As HttpListenerContext)
        Dim xPath As String = ctx.Request.Url.AbsolutePath
        Dim isPost As Boolean = (ctx.Request.HttpMethod = "POST")
        Dim xFields As Dictionary(Of String, String) = ReadFields(ctx.Request)

        Select Case xPath
            Case "/vatwebsite/epayment/captcha.png"
                Send(ctx, "image/png", CaptchaPng())
                Return
            Case "/vatwebsite/epayment/challan.jsp"
                If Not isPost Then
                    WriteLog("TIN and act " + FieldText(xFields))
                Else
                    WriteLog("challan submit " + FieldText(xFields))
                    Dim xGiven As String = ""
                    xFields.TryGetValue("captchaInput", xGiven)
                    If xGiven.Trim() = xAnswer.ToString() Then
                        WriteLog("captcha answer right")
                        xPath = "/vatwebsite/epayment/period.jsp"
                    Else
                        WriteLog("captcha answer wrong")
                        SendPage(ctx, "<html><body>Wrong answer of the equation. <a href='javascript:history.back()'>Back</a></body></html>")
                        Return
                    End If
                End If
            Case "/vatwebsite/epayment/period.jsp"
                If isPost Then
                    WriteLog("period submit " + FieldText(xFields))
                    SendPage(ctx, "<html><body>Period received.</body></html>")
                    Return
                End If
        End Select

        Dim xFile As String = Path.Combine(xRoot, xPath.TrimStart("/"c))
        If xPath.Contains("..") OrElse Not File.Exists(xFile) Then
            ctx.Response.StatusCode = 404
            SendPage(ctx, "<html><body>Not found</body></html>")
        Else
            ' The pages are .jsp files as on the real site; they are served as HTML.
            Send(ctx, "text/html; charset=utf-8", File.ReadAllBytes(xFile))
        End If
    End Sub

    ' The fields of the query string, or of the posted form.
    Private Function ReadFields(ByVal req As HttpListenerRequest) As Dictionary(Of String, String)
        Dim xText As String = req.Url.Query.TrimStart("?"c)
        If req.HasEntityBody Then
            Using reader As New StreamReader(req.InputStream)
                xText = reader.ReadToEnd()
            End Using
        End If
        Dim xFields As New Dictionary(Of String, String)
        For Each xPair As String In xText.Split("&"c)
            If xPair <> "" Then
                Dim xNameVal() As String = xPair.Split("="c)
                xFields(WebUtility.UrlDecode(xNameVal(0))) = If(xNameVal.Length > 1, WebUtility.UrlDecode(xNameVal(1)), "")
            End If
        Next
        Return xFields
    End Function

    Private Function FieldText(ByVal xFields As Dictionary(Of String, String)) As String
        Return String.Join("; ", xFields.Select(Function(f) f.Key + "=" + f.Value))
    End Function

    ' A new equation a + b; its answer is what the next challan submit must carry.
    Private Function CaptchaPng() As Byte()
        Dim a As Integer = xRnd.Next(1, 10)
        Dim b As Integer = xRnd.Next(1, 10)
        xAnswer = a + b
        WriteLog("captcha drawn " & a & " + " & b)
        Using bmp As New Bitmap(150, 40), g As Graphics = Graphics.FromImage(bmp), ms As New MemoryStream()
            g.Clear(Color.LightYellow)
            g.DrawString(a & " + " & b & " = ?", New Font(FontFamily.GenericSansSerif, 18), Brushes.DarkBlue, 10, 6)
            bmp.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Private Sub SendPage(ByVal ctx As HttpListenerContext, ByVal xHtml As String)
        Send(ctx, "text/html; charset=utf-8", Text.Encoding.UTF8.GetBytes(xHtml))
    End Sub

    Private Sub Send(ByVal ctx As HttpListenerContext, ByVal xType As String, ByVal xBytes() As Byte)
        ctx.Response.ContentType = xType
        ctx.Response.ContentLength64 = xBytes.Length
        ctx.Response.OutputStream.Write(xBytes, 0, xBytes.Length)
    End Sub

    Private Sub WriteLog(ByVal xText As String)
        File.AppendAllText(xLog, Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + xText + Environment.NewLine)
    End Sub

End Module
