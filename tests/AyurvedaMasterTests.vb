' The Ayurveda page frame as a browser meets it on the site that ./site test starts (SITE_URL).
Public Class AyurvedaMasterTests
    Private ReadOnly Site As String = Environment.GetEnvironmentVariable("SITE_URL")
    ''' <summary>
    ''' One cookie container per instance keeps the session cookie from SignIn through later posts.
    ''' xUnit makes a new instance for each test, so every test starts with its own session.
    ''' </summary>
    Private ReadOnly Browser As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})

    ' Signs in through the stand-in, which opens the start page; returns that page.
    Private Function SignIn(userName As String, realName As String) As String
        Return Browser.GetStringAsync($"{Site}/stubs/SignIn.aspx?UserName={Uri.EscapeDataString(userName)}&UserRealName={Uri.EscapeDataString(realName)}&Designation=senior%20vaidya&BillCounterCode=BC7").Result
    End Function

    ' Picks an outlet in the header's list, posting the page's form back as the list's onchange does.
    Private Function ChooseOutlet(page As String, code As String) As String
        Dim fields As New Dictionary(Of String, String)
        ' Every input's name and value is copied, including the hidden view state fields, and an
        ' input without a value attribute posts an empty string.
        For Each input As Match In Regex.Matches(page, "<input [^>]*name=""([^""]+)""[^>]*>")
            fields(input.Groups(1).Value) = WebUtility.HtmlDecode(Regex.Match(input.Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        Dim list = Regex.Match(page, "<select name=""([^""]+)""").Groups(1).Value
        ' Naming the list, such as ctl00$DdlOutLet, as __EVENTTARGET makes the server raise its
        ' SelectedIndexChanged handler.
        fields("__EVENTTARGET") = list
        fields(list) = code
        Return Browser.PostAsync(Site & "/Ayurveda/Default.aspx", New FormUrlEncodedContent(fields)).Result.Content.ReadAsStringAsync().Result
    End Function

    <Theory>
    <InlineData("asha", "asha nair", "Asha Nair")>
    <InlineData("ravi kumar", "", "Ravi Kumar")>
    Public Sub FrameShowsTheHospitalTheUserAndTheContentPage(userName As String, realName As String, shown As String)
        Dim page = SignIn(userName, realName)
        Assert.Matches("<title>\s*[^<]*Ayurveda Management System\s*</title>", page)
        Assert.Contains(">Sample Ayurveda Hospital</h1>", page)
        Assert.Contains(">1 Garden Road, Sample Town</h2>", page)
        Assert.Contains("class=""ModuleName"" style="""">Ayurveda</h1>", page)
        ' The name appears exactly twice, once after "Welcome, " and once alone.
        Assert.Equal(2, Regex.Matches(page, ">(Welcome, )?" & shown & "</span>").Count)
        Assert.Matches(">\s*Senior Vaidya\s*</span>", page)
        Assert.Contains("var BillCounterCode = 'BC7';", page)
        Assert.Matches("id=""ctl00_hidBillCounterCode""[^>]* value=""BC7""", page)
        Assert.Contains("<h3>Ayurveda: choose an outlet from the header to begin.</h3>", page)
        Assert.Contains("<img src=""../Img/ProductLogo.png""", page)
        Assert.Matches("<div id=""FooterDiv"" class='Unlicensed'>\s*<p style=""margin:8px;"">\s*For help, call the front desk on extension 100.\s*</p>", page)
    End Sub

    <Fact>
    Public Sub AlertsShowTheAyurvedaModulesAlone()
        Dim page = SignIn("asha", "asha nair")
        Assert.Contains("<div id=""ctl00_alert1""><ul><li>Panchakarma room 2 is closed for cleaning today.</li><li>Stock of Triphala Churna is low.</li></ul></div>", page)
        Assert.DoesNotContain("Pharmacy stock count on Friday.", page)
    End Sub

    <Fact>
    Public Sub ToolBarShowsTheActionsAndHidesUntilTheMouseIsOverIt()
        ' The lazy match ends at the first </div>, which closes the bar because its buttons hold
        ' no div.
        Dim toolBar = Regex.Match(SignIn("asha", "asha nair"), "<div id=""ctl00_ToolBar1""(.*?)</div>").Value
        Assert.Contains(" style=""opacity: 0;"" onmouseover=""this.style.opacity = 1;"" onmouseout=""this.style.opacity = 0;"">", toolBar)
        For Each action In {"New", "Save", "Clear", "Print"}
            ' Expecting value= rather than title= means this page sets ShowCaption.
            Assert.Contains($"<input type=""button"" value=""{action}"" onclick=""if (typeof ToolBarClick == 'function') ToolBarClick('{action}');"" />", toolBar)
        Next
    End Sub

    <Fact>
    Public Sub ChosenOutletStaysUntilAnotherIsChosen()
        Dim page = SignIn("asha", "asha nair")
        Assert.Contains(">--Select--</span>", page)
        Assert.Contains("<div id=""DivOutLet"" style=""display: none;"">", page)
        ' The onchange postback comes from the AutoPostBack the master sets on the first load.
        Assert.Matches("<select name=""ctl00\$DdlOutLet"" onchange=""[^""]*__doPostBack", page)
        Assert.Matches("<option value=""0"">--Select--</option>\s*<option value=""AV01"">Ayurveda OPD</option>\s*<option value=""AV02"">Panchakarma Unit</option>\s*<option value=""AV03"">Ayurveda Pharmacy</option>\s*</select>", page)
        ' Chooses AV02 and then the "0" entry, each post sending the page the last one returned.
        ' After "0" the header still shows Panchakarma Unit and AV02.
        For Each code In {"AV02", "0"}
            page = ChooseOutlet(page, code)
            Assert.Contains("onclick=""ChangeAyurOutlet();"" style=""margin-top:3px;margin-left: 40px; font-weight:bold;"">Panchakarma Unit</span>", page)
            Assert.Matches("id=""ctl00_hidoutCode""[^>]* value=""AV02""", page)
        Next
    End Sub
End Class
