Imports System.Globalization
Imports System.Net.Http
Imports Xunit

' Signs in through SignIn.axd on the running site (./test.sh starts it) and reads the Front Desk page.
Public Class FrontDeskPageTests

    ''' <summary>
    ''' Follows SignIn.axd's redirect and returns the home page's HTML; the query's UserName,
    ''' UserRealName and Designation become the session values the page renders from.
    ''' </summary>
    Private Shared Function SignInAndRead(ByVal query As String) As String
        Using client As New HttpClient() With {.BaseAddress = New Uri("http://127.0.0.1:8080/")}
            ' HttpClient follows redirects by default, so RequestMessage holds the address reached
            ' after the redirect; .Result blocks until the request completes.
            Dim response = client.GetAsync("SignIn.axd?" & query).Result
            ' Checking the final path shows the sign-in's redirect was actually taken.
            Assert.Equal("/FrontDesk/Home.aspx", response.RequestMessage.RequestUri.AbsolutePath)
            ' EnsureSuccessStatusCode throws on a non-success status, failing the test before the
            ' content is read.
            Return response.EnsureSuccessStatusCode().Content.ReadAsStringAsync().Result
        End Using
    End Function

    <Fact>
    Public Sub ContentPageIsShownInsideTheMastersFrame()
        Dim page = SignInAndRead("UserName=jdoe&UserRealName=Jane&Designation=Clerk")

        Assert.Contains("Front Desk - Easy to Use HIS Enquiry", page)
        Assert.Contains("<link rel=""shortcut icon"" href=""../Img/favicon.ico"" />", page)
        Assert.Contains("<link href=""../jqueryui/css/ClockStyle.css"" rel=""stylesheet"" type=""text/css"" />", page)
        Assert.Matches("<meta name=""description"" content=""Front Desk home"" />\s*</head>", page)
        Assert.Contains("<img src=""../Img/ProductLogo.png"" border=""0""", page)
        ' The \w* patterns allow for the naming-container prefix that ASP.NET adds to server
        ' control IDs.
        Assert.Matches("<h1 id=""\w*lblHospital"" class=""HospName"">\s*</h1>\s*<h2 id=""\w*lblHospitalAddress""", page)
        ' The invariant culture keeps the English day and month names whatever the machine's
        ' culture is; the format gives a two-digit day, full weekday, short month and four-digit
        ' year.
        Assert.Contains("<span id='spnServerDate' class='ServerDate'>" &
                        Date.Today.ToString("dd dddd, MMM yyyy", CultureInfo.InvariantCulture) & "  </span>", page)
        ' Only the time's shape is matched, since the clock moves between rendering and assertion.
        Assert.Matches("<span id='spnServerTime' class='ServerTime'>\d\d:\d\d [AP]M</span>", page)
        Assert.Matches("<section id=""\w*menuContainer"" class=""ac-container""", page)
        Assert.Matches("<input name=""\S*hdnUserCode"" id=""\w*hdnUserCode"" type=""hidden"" />\s*</div>\s*</div>", page)
        Assert.Matches("<div id=""\w*alert1"" class=""Alerts"" data-module=""FD""></div>", page)
        Assert.Matches("<div id=""\w*ToolBar1"" class=""ToolBar"" data-autohide=""true"" data-showcaption=""true""></div>\s*<h3>Front Desk Home</h3>", page)
        Assert.Matches("<div id=""FooterDiv"" class='Unlicensed'>\s*<p>\s*Front Desk 1.0.0.0. Copyright © 2026\s*</p>", page)
        Assert.Matches("<td>\s*<select name=""\S*DdlOutLet"" id=""\w*DdlOutLet"">\s*<option value=""0"">--Select--</option>\s*</select>\s*</td>", page)
        Assert.Contains("PageMethods.set_path(""/FrontDesk/Home.aspx"");", page)
    End Sub

    <Fact>
    Public Sub UserBlockShowsTheRealNameOrElseTheUserNameInProperCase()
        Dim page = SignInAndRead("UserName=jdoe&UserRealName=jane%20DOE&Designation=front%20office%20clerk")
        ' Both the real name and the designation are expected in proper case, whatever case they
        ' were sent in.
        Assert.Matches("<span class=""UserName"">Jane Doe</span>[^<]*<div class=""UserDetails"">\s*<span class=""TextBold"">Jane Doe</span><br />\s*" &
                       "<span class=""TextNormal"">\s*Front Office Clerk\s*</span>", page)

        ' A real name of one space counts as blank, so the user name is shown instead,
        ' capitalised.
        page = SignInAndRead("UserName=jdoe&UserRealName=%20&Designation=clerk")
        Assert.Matches("<span class=""UserName"">Jdoe</span>[^<]*<div class=""UserDetails"">\s*<span class=""TextBold"">Jdoe</span>", page)
    End Sub
End Class
