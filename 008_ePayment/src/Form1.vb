' Drives Chrome through Selenium to fill an online e-payment form from command-line data, and lets
' the user type the site's captcha into this form to finish. Form1_Load checks the arguments into
' xTIN, xOpt and the "$"-split xArr, opens Chrome at the configured url, then EPayment fills the
' page field by field while iCnt walks through xArr. The captcha element is captured into
' pic_box_captcha, and btnSubmit_Click sends the typed code, fills the following page and ends the
' process. Every helper works through the one ChromeDriver ch, so it must be created before any of
' them runs.
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports OpenQA.Selenium.IE
Imports OpenQA.Selenium.Firefox
Imports OpenQA.Selenium.Support.UI

Public Class Form1

    Public path As String
    Public url As String
    Public browser_open As Integer

    ''' <summary>
    ''' Shared driver used by every helper; it is only assigned in Form1_Load, so helpers called
    ''' before that fail inside their own Try blocks.
    ''' </summary>
    Private ch As ChromeDriver

    Private dt As DataTable
    Private chrome_service As ChromeDriverService
    Private screen_width As Integer
    Private screen_height As Integer
    Private targetSize As Point

    Private xTIN As String
    Private xOpt As String
    Private xData As String
    ''' <summary>
    ''' Ordered fields: 0 dealer type, 1 phone, 2 email, 3 date as d/m/y, then the amounts (one for
    ''' CST, eleven otherwise). The last element may also hold a ten-character period date for
    ''' btnSubmit_Click.
    ''' </summary>
    Private xArr() As String
    ''' <summary>
    ''' Read cursor into xArr, advanced by EPayment and by each FillChallanAmt call.
    ''' </summary>
    Private iCnt As Integer
    Private xTotal As Double

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim isOK As Boolean
        ' Arguments are parsed first because EPayment reads xTIN, xOpt and xArr.
        isOK = cmd_line_arg()
        If isOK = True Then
            path = My.Settings.path
            url = My.Settings.url

            Try
                ' Me.path is the folder searched for the driver executable, not a file path.
                chrome_service = ChromeDriverService.CreateDefaultService(Me.path)
                chrome_service.HideCommandPromptWindow = True
                Dim c As New ChromeOptions()
                ' Files downloaded in this Chrome session go to the Forms folder under the
                ' application directory.
                c.AddUserProfilePreference("download.default_directory", AppDomain.CurrentDomain.BaseDirectory + "Forms")
                c.AddArguments("start-maximized")
                ch = New ChromeDriver(chrome_service, c)

                ch.Navigate.GoToUrl(url)
                ' A failed click here returns False rather than throwing, so EPayment still runs.
                ElementClick("img", "alt", "New Version")
                EPayment()

            Catch ex As Exception
                MsgBox("Error : Chrome Browser does not opened ", MsgBoxStyle.Exclamation, "TRACES | Login")

            Finally

            End Try
        Else
            MsgBox("Invalid Paramenters !")
            End
        End If

    End Sub

    Private Function cmd_line_arg() As Boolean
        Dim status As Boolean = False
        Dim args() As String = System.Environment.GetCommandLineArgs()
        Try
            If args.Length > 1 Then
                ' args(0) is the program path, so exactly four entries means three user arguments;
                ' any other count leaves status False.
                If args.Length = 4 Then
                    xTIN = args(1)
                    xOpt = args(2)
                    xData = args(3)
                    xArr = xData.Split("$")

                    If xArr.Length > 0 Then
                        ' Overwrites xdata.e with the raw data line and its element count. If this
                        ' write throws, status stays False and Form1_Load rejects the arguments.
                        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\xdata.e",
                        xData + vbNewLine + xArr.Length.ToString, False)
                        status = True
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(" Error In Argument : " + ex.ToString, MsgBoxStyle.Information, "e-PAYMENT")
        End Try

        Return status
    End Function

    Public Function EPayment() As Integer
        iCnt = 0
        xTotal = 0.0
        Try
            ch.FindElementByLinkText("e-Payments").Click()
            Me.BringToFront()

            FillElelement("rcNum", xTIN)
            FillDropdwon("actname", xOpt)

            ElementClick("input", "id", "submitButton")

            ' Each read is followed by iCnt += 1, so the order of these calls must match the order
            ' of fields in xArr.
            FillDropdwon("dealerType", xArr(iCnt))
            iCnt += 1
            FillElelement("phone", xArr(iCnt))
            iCnt += 1
            FillElelement("email", xArr(iCnt))
            iCnt += 1

            Dim xDateArr() As String
            ch.FindElementById("expDate_c").Click()

            Try
                xDateArr = xArr(iCnt).Split("/")
                ' Val drops a leading zero from the day, e.g. "05" becomes "5", to match the
                ' calendar's cell text. Month and year are passed unchanged.
                FillDate(Val(xDateArr(0)).ToString.Trim, xDateArr(1), xDateArr(2))
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

            iCnt += 1

            If xOpt = "CST" Then
                ' CST reads one amount at index 4 (iCnt ends at 5). Otherwise eleven calls read
                ' indices 4 to 14 (iCnt ends at 15).
                FillChallanAmt("chkcst2", "amountcstchkcst2", xArr(iCnt))
            Else
                FillChallanAmt("chkvat1", "amountvatchkvat1", xArr(iCnt))
                FillChallanAmt("chkvat2", "amountvatchkvat2", xArr(iCnt))
                FillChallanAmt("chkvat3", "amountvatchkvat3", xArr(iCnt))
                FillChallanAmt("chkvat4", "amountvatchkvat4", xArr(iCnt))
                FillChallanAmt("chkvat5", "amountvatchkvat5", xArr(iCnt))
                FillChallanAmt("chkvat6", "amountvatchkvat6", xArr(iCnt))
                FillChallanAmt("chkvat7", "amountvatchkvat7", xArr(iCnt))
                FillChallanAmt("chkvat8", "amountvatchkvat8", xArr(iCnt))
                FillChallanAmt("chkvat9", "amountvatchkvat9", xArr(iCnt))
                FillChallanAmt("chkvat10", "amountvatchkvat10", xArr(iCnt))
                FillChallanAmt("chkvat11", "amountvatchkvat11", xArr(iCnt))
            End If

            ElementClick("input", "id", "totalAmount")

            ' Types a space into the captcha box. btnSubmit_Click later replaces it, since
            ' FillElelement clears input elements before typing.
            ch.FindElementById("captchaInput").SendKeys(" ")

            System.Threading.Thread.Sleep(1000)
            'wait for page to load
            ch.Manage.Window.Maximize()

            ' xTotal is the sum built by FillChallanAmt. In both branches the captcha element is
            ' captured into pic_box_captcha.
            If Val(ch.FindElementById("totalAmount").GetAttribute("value")) = xTotal Then

                CaptchaImg("captchaImagesourceEpayment")
            Else
                CaptchaImg("captchaImagesourceEpayment")
            End If
            ' Puts this form on top so the user can read the captcha and type it into txt_code.
            Me.Show()
            Me.TopMost = True

        Catch ex As Exception
        End Try
        ' Any failure above is swallowed, and -1 is returned in every case.
        Return -1
    End Function

    ''' <summary>
    ''' xVal arrives as the string at xArr(iCnt), converted to Double. With "0" nothing is clicked.
    ''' With "250" the checkbox is ticked, 250 is typed and xTotal grows by 250. iCnt advances
    ''' either way.
    ''' </summary>
    Private Sub FillChallanAmt(ByVal xTag As String, ByVal xTagVal As String, ByVal xVal As Double)
        If xVal > 0.0 Then
            ElementClick("input", "id", xTag)
            FillElelement(xTagVal, xVal)
            xTotal += Val(xArr(iCnt))
        End If
        iCnt += 1

    End Sub

    ''' <summary>
    ''' Builds a modal prompt showing the TDSCaptcha image from the Images folder, with a box of up
    ''' to five characters, and returns whatever text is in that box once the dialog closes.
    ''' </summary>
    Private Function captcha_Dialog(ByVal text As String, ByVal caption As String)

        Dim prompt As New Form()
        prompt.Width = 260
        prompt.Height = 200
        prompt.FormBorderStyle = FormBorderStyle.FixedDialog
        prompt.MinimizeBox = False
        prompt.MaximizeBox = False
        prompt.Text = caption
        prompt.StartPosition = FormStartPosition.CenterScreen

        Dim pictureBox As PictureBox = New PictureBox()
        pictureBox.Left = 10
        pictureBox.Top = 20
        pictureBox.Width = 185
        pictureBox.Height = 58
        pictureBox.ImageLocation = AppDomain.CurrentDomain.BaseDirectory + "\Images\TDSCaptcha"

        Dim button_refresh_captcha As Button = New Button()
        button_refresh_captcha.BackgroundImage = Image.FromFile(AppDomain.CurrentDomain.BaseDirectory + "\Images\Refresh.png")
        button_refresh_captcha.BackgroundImageLayout = ImageLayout.Stretch
        button_refresh_captcha.Left = 200
        button_refresh_captcha.Top = 43
        button_refresh_captcha.Height = 25
        button_refresh_captcha.Width = 25

        Dim textLabel As TextBox = New TextBox()
        textLabel.Left = 10
        textLabel.Top = 90
        textLabel.Width = 100
        textLabel.MaxLength = 5
        textLabel.Height = 21

        Dim confirmation As Button = New Button()
        confirmation.Text = "OK"
        confirmation.Left = 10
        confirmation.Top = 130
        confirmation.DialogResult = DialogResult.OK

        ' The click happens before the button is placed on the form.
        confirmation.PerformClick()

        prompt.Controls.Add(pictureBox)
        prompt.Controls.Add(textLabel)
        prompt.Controls.Add(confirmation)

        prompt.AcceptButton = confirmation

        If True Then
            prompt.ShowDialog()
            Return textLabel.Text

        Else
            prompt.ShowDialog()
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Waits 500 ms, then checks document.readyState once. Only "complete" yields True; no return
    ''' type is declared, so the Boolean comes back as Object.
    ''' </summary>
    Private Function waitForPageLoad(ByVal driver As IWebDriver)
        System.Threading.Thread.Sleep(500)
        Dim webTimeOutStatus As Boolean = False

        Try
            If (CType(driver, IJavaScriptExecutor)).ExecuteScript("return document.readyState").Equals("complete") Then
                webTimeOutStatus = True
            End If
        Catch ex As Exception
            MsgBox("Page Timeout : " + ex.ToString, MsgBoxStyle.Information, "TRACES")
            webTimeOutStatus = False
        End Try
        Return webTimeOutStatus
    End Function

    ''' <summary>
    ''' Finds the select by id, or by name when IsName is True. SelectType 0 picks by value, 1 by
    ''' visible text and 2 by index, with the string converted to an integer. Any other SelectType,
    ''' or any exception, returns False.
    ''' </summary>
    Public Function FillDropdwon(ByVal XElementName As String, ByVal XElementValue As String, Optional ByVal SelectType As Integer = 0, Optional ByVal IsName As Boolean = False) As Boolean

        FillDropdwon = False
        Try
            Dim Select_element As SelectElement
            If IsName = True Then

                Select_element = New SelectElement(ch.FindElement(By.XPath("//select[@name=""" + XElementName + """]")))
            Else
                Select_element = New SelectElement(ch.FindElement(By.XPath("//select[@id=""" + XElementName + """]")))

            End If

            If SelectType = 0 Then
                Select_element.SelectByValue(XElementValue)
                FillDropdwon = True
            ElseIf SelectType = 1 Then
                Select_element.SelectByText(XElementValue)
                FillDropdwon = True
            ElseIf SelectType = 2 Then
                Select_element.SelectByIndex(XElementValue)
                FillDropdwon = True
            End If

        Catch ex As Exception
            FillDropdwon = False

        End Try
    End Function

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' Sends the code the user read from pic_box_captcha, then submits and waits one second for
        ' the next page.
        FillElelement("captchaInput", txt_code.Text)
        ch.FindElementById("submitButton").Click()
        System.Threading.Thread.Sleep(1000)
        FillElelement("tinnum", xTIN)
        Dim iLast As Integer = xArr.Length - 1
        ' A ten-character last element, such as dd/mm/yyyy, is taken as the period-from date.
        ' Anything else skips that field.
        If xArr(iLast).ToString.Length = 10 Then
            Try
                FillDateDatePicker("periodFromDialog", xArr(iLast))
            Catch ex As Exception

            End Try
        End If
        End
    End Sub

    Private Sub btn_refresh_captcha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_refresh_captcha.Click

        ' Asks the page for a new captcha, then captures the element again so the picture box
        ' matches what the site now shows.
        ch.FindElement(By.XPath("//a[@href='javascript:refreshCaptchaImagesourceEpayment();']")).Click()
        CaptchaImg("captchaImagesourceEpayment")
        pic_box_captcha.Refresh()
        Me.Show()
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Shows the image of the page element xId (the site's captcha) in pic_box_captcha.
    ''' </summary>
    Private Sub CaptchaImg(ByVal xId As String)
        Dim xShot As Screenshot = CType(ch.FindElementById(xId), ITakesScreenshot).GetScreenshot()
        ' Screenshot bytes are PNG, decoded through a MemoryStream into the picture box image.
        pic_box_captcha.Image = Image.FromStream(New IO.MemoryStream(xShot.AsByteArray))
    End Sub

    Public Function SelectMonth(ByVal monthstr As String) As String

        Try
            ' Clicks the fourth unselectable div until a title cell ("mm/yyyy") begins with
            ' monthstr. Only a match or an exception ends the loop, and an exception returns "".
            While (True)

                Dim dateWidget As IList = ch.FindElements(By.XPath("//td[@class='title']"))
                For Each cell As IWebElement In dateWidget

                    ' A prefix match means a month argument given as "3" also matches a title
                    ' starting "3" but not "03".
                    If cell.Text.StartsWith(monthstr) Then

                        Return cell.Text
                    End If
                    Dim las As IList = ch.FindElementsByXPath("//div[@unselectable='on']")

                    las(3).Click()
                    Try
                        ch.SwitchTo.Alert().Accept()
                    Catch
                    End Try
                Next
            End While
        Catch ex As Exception
            Return ""
        End Try
    End Function

    '----- select year in date picker
    Public Function SelectYear(ByVal yearstr As String) As String
        Try
            While (True)
                Dim dateWidget As IList = ch.FindElements(By.XPath("//td[@class='title']"))
                For Each cell As IWebElement In dateWidget
                    ' yearstr may match anywhere in the title text, not only in its last four
                    ' characters.
                    If cell.Text.IndexOf(yearstr) >= 0 Then
                        Return cell.Text
                    End If
                    Dim las As IList = ch.FindElementsByXPath("//div[@unselectable='on']")
                    ' Same loop as SelectMonth, but it clicks the third unselectable div (a year
                    ' back) or the fifth (a year on) to move toward the year.
                    las(If(Val(Strings.Right(cell.Text, 4)) < Val(yearstr), 4, 2)).Click()
                    Try
                        ch.SwitchTo.Alert().Accept()
                    Catch
                    End Try
                Next
            End While
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Sets month first, then year, then clicks every plain "day" cell whose text equals dstr.
    ''' Weekend cells are searched only if none matched. The result is never assigned, so callers
    ''' get 0.
    ''' </summary>
    Public Function FillDate(ByVal dstr As String, ByVal mstr As String, ByVal ystr As String) As Integer
        Dim matched_date As Boolean = False

        Try
            Dim month_str As String = SelectMonth(mstr)
            ' SelectMonth returns an empty string on failure, so this test fails for any non-empty
            ' mstr and the date is left unset.
            If month_str.IndexOf(mstr) >= 0 Then
                Dim year_str As String = SelectYear(ystr)
                If year_str.IndexOf(ystr) >= 0 Then
                    Dim dateWidget As IList = ch.FindElements(By.XPath("//td[@class='day']"))
                    For Each cell As IWebElement In dateWidget
                        If cell.Text = dstr Then
                            matched_date = True
                            cell.Click()
                        End If
                    Next

                    ' if the date not match in the 'day' element then it will match with the weekend class element
                    If matched_date = False Then
                        Dim dateWidget_weekend As IList = ch.FindElements(By.XPath("//td[@class='day weekend']"))
                        For Each cell As IWebElement In dateWidget_weekend
                            If cell.Text = dstr Then
                                matched_date = True
                                cell.Click()
                            End If
                        Next
                    End If
                End If
            End If
        Catch
        End Try
    End Function

    Public Function FillDateDatePicker(ByVal ElementId As String, ByVal Elementvalue As String) As Integer
        Try
            ' Takes the number before the first "/" and removes leading zeros: "07/..." gives "7".
            ' A value without "/" makes Substring throw, which the empty Catch absorbs.
            Dim FillDate_number As String = Val(Elementvalue.Substring(0, Elementvalue.IndexOf("/"))).ToString.Trim

            ' Writes the full value into the field's value attribute by script, then clicks the
            ' field so the picker opens for the day click below.
            ch.ExecuteScript("document.getElementById('" + ElementId + "').setAttribute('value','" + Elementvalue + "')")
            ch.FindElementById(ElementId).Click()
            Dim tags As IList = ch.FindElementsByTagName("a")

            For Each tag As IWebElement In tags

                ' Every anchor on the page whose text equals the day number is clicked, not only
                ' those inside the picker.
                If tag.Text = FillDate_number Then

                    tag.Click()
                End If
            Next
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Looks the element up by id, or by name when isName is True. Only input elements are cleared
    ''' first; others get the keys added to what they hold. Returns False if the element is missing
    ''' or typing fails.
    ''' </summary>
    Public Function FillElelement(ByVal ElementId As String, ByVal ElementValue As String, Optional ByVal isName As Boolean = False) As Boolean

        FillElelement = False
        Try
            Dim Elname As IWebElement
            If isName = True Then
                Elname = ch.FindElementByName(ElementId)
            Else
                Elname = ch.FindElementById(ElementId)

            End If

            If Elname.TagName = "input" Then
                Elname.Clear()
            End If

            Elname.SendKeys(ElementValue)

            FillElelement = True

        Catch ex As Exception
            FillElelement = False
        End Try

    End Function

    Public Function ElementClick(ByVal TagName As String, ByVal TagProp As String, ByVal TagPropVal As String, Optional ByVal ButtonVal As String = "") As Boolean

        ElementClick = False
        Try
            Dim target_selector As IWebElement
            If ButtonVal = "" Then
                ' A quote inside TagPropVal would break this expression; such a failure returns
                ' False rather than throwing.
                target_selector = ch.FindElement(By.XPath("//" + TagName + "[@" + TagProp + "=""" + TagPropVal + """]"))

            Else
                target_selector = ch.FindElement(By.XPath("//" + TagName + "[@" + TagProp + "=""" + TagPropVal + """]" + ButtonVal))

            End If
            target_selector.Click()
            ElementClick = True

        Catch ex As Exception
            ElementClick = False

        End Try

    End Function

End Class
