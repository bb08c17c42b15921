''' <summary>The sign-in page, through the running site, with the credentials of Web.config.</summary>
Public Class SignInTests
    Private ReadOnly _web As New WebSession()

    Private Sub SignIn(ByVal user As String, ByVal password As String)
        ' Post builds the body from the fields of the page last read, so this helper only works
        ' after a Get or Follow has left the sign-in form in the session. It overrides just the
        ' name and password, and it sends the button's form name as the posting control.
        _web.Post("SignInControl$SignInButton$_Button", New Dictionary(Of String, String) From {{"SignInControl$UserName", user}, {"SignInControl$Password", password}})
    End Sub

    <Fact>
    Public Sub GoodCredentialsSignInAndGoToTheReturnUrl()
        ' The return URL is URL-encoded in the query. The test expects the page to warn about the
        ' session when it is reached with one.
        _web.Get("/UI/SignIn.aspx?ReturnUrl=%2FUI%2FShow_Property_Task_Table.aspx")
        Assert.Contains("You do not have a valid session.", _web.Text())
        SignIn("admin", "zaldalin")
        ' The session does not follow redirects, so Location shows where a good sign-in sends the
        ' browser.
        Assert.Equal("/UI/Show_Property_Task_Table.aspx", _web.Location)
        ' The authentication cookie must be set on success. The next test checks that it is absent
        ' on failure.
        Assert.Contains(".MONOAUTH", _web.SetCookies)
    End Sub

    <Fact>
    Public Sub WrongPasswordComesBackWithTheMessageAndTheUserName()
        _web.Get("/UI/SignIn.aspx")
        SignIn("admin", "guess")
        ' A failed sign-in redirects back to the page and carries its message in the query, so the
        ' message is read only after Follow.
        Assert.StartsWith("/UI/SignIn.aspx?message=", _web.Location)
        _web.Follow()
        Assert.Contains("The user name or password is not valid.", _web.Text())
        Assert.Equal("admin", _web.Fields()("SignInControl$UserName"))
        Assert.DoesNotContain(".MONOAUTH", _web.SetCookies)
    End Sub

    <Fact>
    Public Sub WrongPasswordKeepsTheWholeReturnUrlAndTheNameAsTyped()
        _web.Get("/UI/SignIn.aspx?ReturnUrl=%2FUI%2FShowPropertyTablePage.aspx%3Fa%3D1%26b%3D2")
        ' The ampersand checks that the name keeps its text when it is carried back to the
        ' refilled form.
        SignIn("R&D team", "guess")
        _web.Follow()
        Assert.Equal("R&D team", _web.Fields()("SignInControl$UserName"))
        SignIn("admin", "zaldalin")
        Assert.Equal("/UI/ShowPropertyTablePage.aspx?a=1&b=2", _web.Location)
    End Sub

    <Fact>
    Public Sub EmptyNameShowsTheInvalidLoginMessage()
        _web.Get("/UI/SignIn.aspx")
        ' An empty name gets a different message from a wrong password.
        SignIn("", "zaldalin")
        _web.Follow()
        Assert.Contains("Invalid login information.", _web.Text())
        Assert.Contains("Please enter a valid user name and password.", _web.Text())
    End Sub
End Class
