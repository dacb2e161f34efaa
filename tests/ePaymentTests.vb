Imports System.IO
Imports System.Threading
Imports Xunit

' ePayment fills the e-payment challan in Chrome from its three arguments, shows the site's captcha
' in its form and submits the answer typed there. Run as the user runs it (ePayment.exe from the
' program folder, the address from its settings), against the stand-in site (stubs/ePaymentSite)
' started here on that address; the answer is typed into the form with xdotool.
Public Class ePaymentTests

    Private Shared ReadOnly Dir As String = AppDomain.CurrentDomain.BaseDirectory

    ' A program of the program folder under Mono, or (Exe without .exe) a program of this machine.
    Private Shared Function Start(ByVal Exe As String, ParamArray Args() As String) As Process
        Dim Quoted = String.Join(" ", Args.Select(Function(a) """" & a & """"))
        Dim Info = If(Exe.EndsWith(".exe"), New ProcessStartInfo("mono", Exe & " " & Quoted), New ProcessStartInfo(Exe, Quoted))
        Info.WorkingDirectory = Dir
        Info.UseShellExecute = False
        ' Kept off the runner's output, which chromedriver would otherwise hold open.
        Info.RedirectStandardOutput = True
        Info.RedirectStandardError = True
        Info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(Info)
    End Function

    Private Shared Function Run(ByVal Exe As String, ByVal Args As String) As String
        Dim Info As New ProcessStartInfo(Exe, Args)
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Using P = Process.Start(Info)
            Dim Output = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Output.Trim()
        End Using
    End Function

    ' xdotool, given at most 90 s (its --sync waits have no end of their own).
    Friend Shared Function XDo(ByVal Args As String) As String
        Return Run("timeout", "90 xdotool " & Args)
    End Function

    Private Shared Sub WaitFor(ByVal Done As Func(Of Boolean), ByVal What As String)
        Dim Until = Now.AddSeconds(90)
        While Not Done()
            If Now > Until Then Throw New TimeoutException(What)
            Thread.Sleep(300)
        End While
    End Sub

    Private Shared Function ChildrenOf(ByVal Pid As Integer) As List(Of Integer)
        Dim Children As New List(Of Integer)
        For Each D In Directory.GetDirectories("/proc")
            Dim Id As Integer
            If Integer.TryParse(Path.GetFileName(D), Id) Then
                Try
                    Dim Stat = File.ReadAllText(D & "/stat")
                    If CInt(Stat.Substring(Stat.LastIndexOf(")"c) + 2).Split(" "c)(1)) = Pid Then Children.Add(Id)
                Catch ex As IOException
                End Try
            End If
        Next
        Return Children
    End Function

    Private Shared Sub Kill(ByVal Pid As Integer)
        Try
            Process.GetProcessById(Pid).Kill()
        Catch ex As ArgumentException
        End Try
    End Sub

    ' The stand-in site on the address of ePayment.exe.config, logging to a file of the test's own.
    Private Shared Function StartSite(ByVal Log As String) As Process
        Dim Port = Text.RegularExpressions.Regex.Match(File.ReadAllText(Path.Combine(Dir, "ePayment.exe.config")), "127\.0\.0\.1:(\d+)").Groups(1).Value
        Dim Site = Start("ePaymentSite.exe", Port, Log)
        WaitFor(Function() File.Exists(Log), "site start")
        Return Site
    End Function

    ' Runs ePayment with the three arguments against the site, types the captcha's answer in its form and
    ' submits it; gives what the site received, and the answer.
    Private Shared Function Pay(ByVal Tin As String, ByVal Act As String, ByVal Data As String, ByRef Answer As String) As String
        Dim Log = Path.GetTempFileName()
        File.Delete(Log)
        Dim Site = StartSite(Log)
        ' A window manager, as on a desktop: the code maximizes Chrome and keeps its form on top.
        Dim Wm = Start("openbox")
        Dim Prog As Process = Nothing
        Dim Driver As New List(Of Integer)
        Try
            Prog = Start("ePayment.exe", Tin, Act, Data)
            Dim Form = XDo("search --sync --onlyvisible --name ""MELVIZA e-PAYMENT""")
            Driver = ChildrenOf(Prog.Id)
            For Each D In Driver.ToArray()
                Driver.AddRange(ChildrenOf(D))
            Next
            ' The form shows once the challan is filled; without it, import would wait for a window to be picked.
            Assert.NotEqual("", Form)

            ' The site's captcha comes to the form's picture box (the site draws it on light yellow).
            WaitFor(Function() Run("import", "-window " & Form & " -depth 8 -crop 1x1+20+20 txt:-").Contains("#FFFFE0"),
                    "captcha shown in the form")
            Dim Drawn = File.ReadAllLines(Log).Last(Function(l) l.Contains("captcha drawn"))

            Dim Sum = Drawn.Substring(Drawn.IndexOf("drawn") + 6).Split("+"c)
            Answer = (CInt(Sum(0)) + CInt(Sum(1))).ToString()
            XDo("windowactivate --sync " & Form & " type --delay 50 " & Answer)
            XDo("search --name ""^Submit$"" mousemove --window %1 10 10 click 1")
            Assert.True(Prog.WaitForExit(60000), "ePayment ends after the submit")
            Return File.ReadAllText(Log)
        Finally
            If Prog IsNot Nothing AndAlso Not Prog.HasExited Then Prog.Kill()
            Driver.Reverse()
            Driver.ForEach(AddressOf Kill)
            If Not Wm.HasExited Then Wm.Kill()
            Site.Kill()
        End Try
    End Function

    <Fact>
    Public Sub FillsVatChallanAndSubmitsTheCaptchaAnswerTypedInTheForm()
        Dim Answer As String = Nothing
        Dim Received = Pay("24123456789", "VAT", "R$9876543210$dealer@example.in$15/01/2027$1500$0$250$0$0$0$0$0$0$0$0$01/04/2026", Answer)
        Assert.Contains("TIN and act rcNum=24123456789; actname=VAT", Received)
        Assert.Contains("challan submit rcNum=24123456789; actname=VAT; dealerType=R; phone=9876543210; " &
                        "email=dealer@example.in; expDate=15/01/2027; chkvat1=on; amountvatchkvat1=1500; " &
                        "chkvat3=on; amountvatchkvat3=250; totalAmount=1750; captchaInput=" & Answer, Received)
        Assert.Contains("captcha answer right", Received)
    End Sub

    ' The calendar, opened on this month, pages to February (whose "02" a year 202x holds too) and back a year,
    ' or stays on this month and pages on to next year.
    Public Shared ReadOnly Property ChallanDates As IEnumerable(Of Object())
        Get
            Return {New Object() {"10/02/" & Today.Year}, New Object() {"20/" & Today.ToString("MM") & "/" & (Today.Year + 1)}}
        End Get
    End Property

    <Theory, MemberData(NameOf(ChallanDates))>
    Public Sub ChallanDateReachesTheSite(ByVal ChallanDate As String)
        Dim Answer As String = Nothing
        Dim Received = Pay("24999888777", "CST", "U$9123456780$cst@example.in$" & ChallanDate & "$4200", Answer)
        Assert.Contains("email=cst@example.in; expDate=" & ChallanDate & "; chkcst2=on; amountcstchkcst2=4200; " &
                        "totalAmount=4200; captchaInput=" & Answer, Received)
    End Sub

    <Fact>
    Public Sub WrongArgumentsEndTheProgramWithoutOpeningTheSite()
        Dim Log = Path.GetTempFileName()
        File.Delete(Log)
        Dim Site = StartSite(Log)
        Dim Prog = Start("ePayment.exe", "24123456789", "VAT")
        Try
            ' "Invalid Paramenters !" waits for its OK; then the program ends.
            Dim Box = XDo("search --sync --onlyvisible --name ""^ePayment$""")
            Assert.False(Prog.HasExited)
            XDo("windowfocus --sync " & Box & " key Return")
            Assert.True(Prog.WaitForExit(30000), "ePayment ends after the message")
            Assert.DoesNotContain("TIN and act", File.ReadAllText(Log))
        Finally
            If Not Prog.HasExited Then Prog.Kill()
            Site.Kill()
        End Try
    End Sub

End Class
