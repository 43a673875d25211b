' The page's jobs, through the site as it runs: signed in through the sign-in stand-in, as the
' portal signs in and chooses a group before it sends the browser to the page.
Public Class EditSecurityGroupTests
    Implements IClassFixture(Of Site)

    ''' <summary>
    ''' The page and the list that Save and Cancel return to both live in this folder.
    ''' </summary>
    Private Const PageFolder As String = "/admin/passwordresetportal/securitygroups/"
    Private ReadOnly Site As Site
    ''' <summary>
    ''' Redirects are not followed, so tests read the Location header itself; the cookie container
    ''' carries the session cookie from sign-in to the page. xUnit builds a new test class instance
    ''' per test, so each test starts with no session.
    ''' </summary>
    Private ReadOnly Client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False, .CookieContainer = New CookieContainer})

    ''' <summary>
    ''' The fixture's one site and database serve every test here, so each test inserts its own
    ''' group ID.
    ''' </summary>
    Public Sub New(ByVal Site As Site)
        Me.Site = Site
    End Sub

    ' Signs in (unless UserID is Nothing) and opens the page.
    Private Function Open(ByVal UserID As String, ByVal SecurityGroupID As String, Optional ByVal PassiveNode As Boolean = False) As HttpResponseMessage
        ' With Nothing, sign-in is skipped and the fresh client has no session; the sign-in
        ' response, a redirect, is not followed.
        If UserID IsNot Nothing Then Client.GetAsync($"{Site.BaseURL}/signin.axd?UserID={UserID}&SecurityGroupID={SecurityGroupID}&PassiveNode={PassiveNode}").Wait()
        Return Client.GetAsync(Site.BaseURL & PageFolder & "editadsg.aspx").Result
    End Function

    Private Shared Function Text(ByVal Response As HttpResponseMessage) As String
        Return Response.Content.ReadAsStringAsync().Result
    End Function

    ' The description's text box, as a browser reads it.
    Private Shared Function DescriptionValue(ByVal Page As String) As String
        ' Expects the value attribute before name in the rendered input, and decodes it as a
        ' browser would, so "R&amp;D" reads as "R&D".
        Return WebUtility.HtmlDecode(Regex.Match(Page, "value=""([^""]*)""[^>]*name=""Description""").Groups(1).Value)
    End Function

    ' Posts the page back as its Save or Cancel link does, with the description typed in.
    Private Function PostBack(ByVal Page As String, ByVal EventTarget As String, ByVal Description As String) As HttpResponseMessage
        Dim Fields As New Dictionary(Of String, String)
        ' Carries over every hidden field the page rendered, such as the view state, so the server
        ' accepts the postback; it needs the attributes in the order name, id, value.
        For Each m As Match In Regex.Matches(Page, "<input type=""hidden"" name=""(\w+)"" id=""\w+"" value=""([^""]*)""")
            Fields(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value)
        Next
        ' Names the clicked link's ID, as the browser's postback script does.
        Fields("__EVENTTARGET") = EventTarget
        Fields("Description") = Description
        Return Client.PostAsync(Site.BaseURL & PageFolder & "editadsg.aspx", New FormUrlEncodedContent(Fields)).Result
    End Function

    <Fact>
    Public Sub OpenShowsTheGroupStyled()
        ' Columns in order: ID, name, description, AD domain.
        Site.Sql("INSERT INTO SecurityGroups VALUES (1, 'Helpdesk Staff', 'Staff who reset passwords', 'CORP')")
        Dim Page As String = Text(Open("jsmith", "1"))
        Assert.Contains("<span id=""SecurityGroupName"">Helpdesk Staff</span>", Page)
        Assert.Contains("<span id=""ADDomain"">CORP</span>", Page)
        Assert.Equal("Staff who reset passwords", DescriptionValue(Page))
        ' The style element must come from the FontFamily setting (Tahoma) and end just before the
        ' head closes.
        Assert.Matches("<style[^<]*font-family: Tahoma[^<]*</style></head>", Page)
    End Sub

    <Fact>
    Public Sub SaveStoresTheDescriptionAndAudits()
        Site.Sql("INSERT INTO SecurityGroups VALUES (2, 'Service Desk', 'Old', 'CORP')")
        Dim Response As HttpResponseMessage = PostBack(Text(Open("jsmith", "2")), "SaveButton", "New")
        Assert.Equal(PageFolder & "default.aspx", Response.Headers.Location.OriginalString)
        Assert.Equal("New", Site.Sql("SELECT Description FROM SecurityGroups WHERE SecurityGroupID = 2"))
        ' The audit row is found by the quoted group name and must hold the session's user.
        Assert.Equal("jsmith", Site.Sql("SELECT UserID FROM Auditing WHERE Description LIKE @p0", "%'Service Desk'%"))
    End Sub

    <Fact>
    Public Sub CancelStoresNothing()
        Site.Sql("INSERT INTO SecurityGroups VALUES (3, 'Auditors', 'Old', 'CORP')")
        ' Counted first, because the shared database already holds audits from other tests.
        Dim Audits As Object = Site.Sql("SELECT COUNT(*) FROM Auditing")
        Dim Response As HttpResponseMessage = PostBack(Text(Open("jsmith", "3")), "CancelButton", "New")
        Assert.Equal(PageFolder & "default.aspx", Response.Headers.Location.OriginalString)
        Assert.Equal("Old", Site.Sql("SELECT Description FROM SecurityGroups WHERE SecurityGroupID = 3"))
        Assert.Equal(Audits, Site.Sql("SELECT COUNT(*) FROM Auditing"))
    End Sub

    ' The guards, in the order the page runs them: no signed-in session, a user who holds another
    ' role but not "PR Security Groups", a group that is not there.
    <Theory>
    <InlineData(Nothing, "1", "/error/sessiontimeout.aspx?ReturnURL=")>
    <InlineData("bob", "1", "/error/nonsecurityadmin.aspx")>
    <InlineData("jsmith", "404", "/error/recordnotfound.aspx")>
    Public Sub GuardsRedirect(ByVal UserID As String, ByVal SecurityGroupID As String, ByVal Expected As String)
        ' StartsWith, because the timeout URL continues with the encoded page path.
        Assert.StartsWith(Expected, Open(UserID, SecurityGroupID).Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub PassiveNodeShowsSaveDisabled()
        Site.Sql("INSERT INTO SecurityGroups VALUES (4, 'Operators', '', 'CORP')")
        ' With PassiveNode True, Save renders with the disabled class and no link target.
        Assert.Matches("<a id=""SaveButton"" class=""[^""]*stLink2_Disabled"">Save</a>", Text(Open("jsmith", "4", True)))
    End Sub

    <Fact>
    Public Sub DescriptionShowsAndSavesAsTyped()
        ' Characters that HTML must encode, to check they show and save unchanged.
        Const Typed As String = "R&D ""A"" < B > C"
        Site.Sql("INSERT INTO SecurityGroups VALUES (5, 'R&D', @p0, 'CORP')", Typed)
        Dim Page As String = Text(Open("jsmith", "5"))
        Assert.Contains("<span id=""SecurityGroupName"">R&amp;D</span>", Page)
        Assert.Equal(Typed, DescriptionValue(Page))
        ' The decoded value is posted back, as a browser submits the text box.
        PostBack(Page, "SaveButton", DescriptionValue(Page))
        Assert.Equal(Typed, Site.Sql("SELECT Description FROM SecurityGroups WHERE SecurityGroupID = 5"))
        ' The newest audit row names the group unencoded.
        Assert.Contains("'R&D'", Site.Sql("SELECT Description FROM Auditing ORDER BY AuditID DESC LIMIT 1"))
    End Sub

End Class
