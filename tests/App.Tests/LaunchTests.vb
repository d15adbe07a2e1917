''' <summary>Launching a remote session, and refreshing the grids.</summary>
<Collection("Site")>
Public Class LaunchTests
    ''' <summary>
    ''' The shared fixture for the "Site" collection, so every test here uses one server and one
    ''' database; each test adds its own host under a distinct name and checks only that host's
    ''' rows.
    ''' </summary>
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub LaunchesWithTheFirstLinkedCredential()
        Dim hostID As Long = Site.AddHost("ssh01")
        ' Both credentials share @p0, and "root" is inserted first; the test expects that first
        ' row's user name in the launch URL.
        Site.Execute("INSERT INTO LinkedCredentials (HostID, UserName) VALUES (@p0, 'root'), (@p0, 'backup')", hostID)
        Dim page As New PageVisit(Site, hostID)

        page.PostBack("RemoteSessionButton", "")

        Assert.Equal("1", page.Text("TotalSessions"))
        ' Port 2222 is the RemoteConnectionPort that AddHost gives every host.
        Assert.Contains("window.location.href = 'ssh://root@ssh01:2222';", page.Html)
    End Sub

    <Fact>
    Public Sub LaunchesWithManualCredentials()
        Dim hostID As Long = Site.AddHost("ssh02")
        Site.Execute("INSERT INTO LinkedCredentials (HostID, UserName) VALUES (@p0, 'root')", hostID)
        ' An existing session row, so one more launch should bring the total to 2.
        Site.Execute("INSERT INTO RemoteSessions (HostID) VALUES (@p0)", hostID)
        Dim page As New PageVisit(Site, hostID)

        page.PostBack("ManualRemoteSessionButton", "")

        Assert.Equal("2", page.Text("TotalSessions"))
        Assert.Contains("window.location.href = 'ssh://ssh02:2222';", page.Html)
    End Sub

    <Fact>
    Public Sub LaunchesNothingWithoutTheRemoteSitesSubscription()
        ' A non-default site location; the test expects the postback to record no session and
        ' write no redirect script.
        Dim hostID As Long = Site.AddHost("ssh03", "Branch Office")
        Dim page As New PageVisit(Site, hostID)

        page.PostBack("RemoteSessionButton", "")

        Assert.Equal(0, Site.Count("RemoteSessions", hostID))
        Assert.DoesNotContain("window.location.href", page.Html)
    End Sub

    <Fact>
    Public Sub RefreshesTheGridsOnTheAjaxRequest()
        Dim hostID As Long = Site.AddHost("refresh01")
        ' The page loads before the document and link exist, so only the Ajax refresh postback can
        ' put them in the grids.
        Dim page As New PageVisit(Site, hostID)
        Dim documentID As Long = Site.AddDocument(hostID, "added.docx")
        Dim linkID As Long = Site.AddLink(hostID, "https://example.com/added", "Added")

        page.PostBack("RadAjaxManager1", "Refresh")

        Assert.Equal({documentID}, page.RowIDs("RadGrid1"))
        Assert.Equal({linkID}, page.RowIDs("RadGrid2"))
    End Sub
End Class
