''' <summary>Showing a host, and the Remote Site Locations licence.</summary>
<Collection("Site")>
Public Class HostPageTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub ShowsEveryPropertyOfTheHost()
        Dim hostID As Long = Site.AddHost("db01")
        ' Two credentials and one session make CredentialsFound 2 and TotalSessions 1 below.
        Site.Execute("INSERT INTO LinkedCredentials (HostID, UserName) VALUES (@p0, 'admin'), (@p0, 'backup')", hostID)
        Site.Execute("INSERT INTO RemoteSessions (HostID) VALUES (@p0)", hostID)
        Dim page As New PageVisit(Site, hostID)

        Assert.Equal("db01", page.Text("TitleLabel"))
        ' The values not set in this test come from the host that AddHost creates. The permalink
        ' is built from the site URL and the host ID.
        Dim expected As New Dictionary(Of String, String) From {
            {"SiteLocation", "Internal"}, {"HostName", "db01"}, {"HostType", "Server"}, {"OperatingSystem", "Debian 12"}, {"VirtualMachine", "Yes"},
            {"VirtualMachineType", "KVM"}, {"InternalIP", "10.0.0.5"}, {"ExternalIP", "203.0.113.5"}, {"MACAddress", "00:11:22:33:44:55"},
            {"DatabaseServer", "SQL Server"}, {"SQLInstanceName", "MSSQL01"}, {"RemoteConnectionPortNumber", "1433"},
            {"Permalink", Site.Url & "/hosts/host.aspx?HostID=" & hostID}, {"SiteLocation2", "Internal"}, {"RemoteConnectionType", "SSH"},
            {"RemoteConnectionPort", "2222"}, {"CredentialsFound", "2"}, {"TotalSessions", "1"}}
        For Each field As KeyValuePair(Of String, String) In expected
            Assert.Equal(field.Value, page.Text(field.Key))
        Next
        ' The notes go into the title attribute with "<" encoded and ">" left as it is.
        Assert.Matches("<img id=""NotesImage"" title=""Patched &lt;monthly>""", page.Html)
        Assert.Contains(">Document Name</a>", page.Html)
        Assert.Contains(">URL</a>", page.Html)
    End Sub

    <Fact>
    Public Sub HidesTheNotesImageOfAHostWithoutNotes()
        Dim hostID As Long = Site.AddHost("plain01")
        ' Empty notes mean the notes image is not rendered at all.
        Site.Execute("UPDATE Hosts SET Notes = '' WHERE HostID = @p0", hostID)

        Assert.DoesNotContain("id=""NotesImage""", New PageVisit(Site, hostID).Html)
    End Sub

    ''' <summary>
    ''' A non-numeric ID and an ID with no host both give the same title and no remote session
    ''' button.
    ''' </summary>
    <Theory>
    <InlineData("x")>
    <InlineData("987654")>
    Public Sub SaysAHostThatCannotBeFoundWasNotFound(hostID As String)
        Dim page As New PageVisit(Site, hostID)

        Assert.Equal("Host not found", page.Text("TitleLabel"))
        Assert.DoesNotContain("RemoteSessionButton", page.Html)
    End Sub

    <Fact>
    Public Sub DisablesRemoteSessionsAtARemoteSiteWithoutASubscription()
        ' The second argument sets a site location other than Internal. Without a subscription,
        ' this shows the alert and disables both links: aspNetDisabled is added, and the lookahead
        ' fails if the tag has an href.
        Dim page As New PageVisit(Site, Site.AddHost("branch01", "Branch Office"))

        Assert.Contains("id=""SubscriptionAlert""", page.Html)
        Assert.Matches("<a id=""RemoteSessionButton"" class=""aspNetDisabled stLink2""(?![^>]*href)", page.Html)
        Assert.Matches("<a id=""ManualRemoteSessionButton"" class=""aspNetDisabled stLink2""(?![^>]*href)", page.Html)
    End Sub

    <Fact>
    Public Sub LeavesRemoteSessionsOfInternalHostsEnabled()
        ' The host here is Internal, as the expected SiteLocation above shows, so both links keep
        ' their href.
        Dim page As New PageVisit(Site, Site.AddHost("office01"))

        Assert.DoesNotContain("id=""SubscriptionAlert""", page.Html)
        Assert.Contains("<a id=""RemoteSessionButton"" class=""stLink2"" href=", page.Html)
        Assert.Contains("<a id=""ManualRemoteSessionButton"" class=""stLink2"" href=", page.Html)
    End Sub
End Class
