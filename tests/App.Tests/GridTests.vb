''' <summary>The documents grid, the links grid and their grid layout actions.</summary>
<Collection("Site")>
Public Class GridTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>
    ''' Adds N documents named Report1.PDF to ReportN.PDF under a host named "files01". The first
    ''' has an empty description and the others have "Report number i". Several tests call this, so
    ''' it is the returned ID, not the name, that picks the host.
    ''' </summary>
    Private Function HostWithDocuments(count As Integer) As Long
        Dim hostID As Long = Site.AddHost("files01")
        For i As Integer = 1 To count
            Site.AddDocument(hostID, "Report" & i & ".PDF", If(i = 1, "", "Report number " & i))
        Next
        Return hostID
    End Function

    <Fact>
    Public Sub ListsTheDocumentsTenToAPageWithNextAndPrev()
        Dim hostID As Long = HostWithDocuments(12)
        ' A document under another host, so the second page can show that it is never listed.
        Site.AddDocument(Site.AddHost("other01"), "Other.txt")
        Dim page As New PageVisit(Site, hostID)

        Assert.Equal(10, page.RowIDs("RadGrid1").Length)
        ' The upper-case ".PDF" names still map to pdf.png, and the "~" path is rendered relative
        ' to the page.
        Assert.Equal(10, Regex.Matches(page.Html, "src=""../images/filetypes/pdf.png""").Count)
        Assert.Contains(">Report1.PDF</a>", page.Html)
        ' The first document's empty description renders as a non-breaking space.
        Assert.Matches("<td align=""left"">\s*&nbsp;\s*</td>", page.Html)
        ' The optional zeros accept the date with or without padded month and day.
        Assert.Matches(">0?3/0?4/2026</td>", page.Html)
        ' 12 documents at 10 a page give two pages; Next shows Report11 and Report12.
        Assert.Contains("Page 1 of 2", page.Html)

        page.PostBack("RadGrid1", "Page$Next")
        Assert.Equal(2, page.RowIDs("RadGrid1").Length)
        Assert.Contains(">Report12.PDF</a>", page.Html)
        Assert.DoesNotContain("Other.txt", page.Html)

        page.PostBack("RadGrid1", "Page$Prev")
        Assert.Equal(10, page.RowIDs("RadGrid1").Length)
    End Sub

    <Fact>
    Public Sub ListsTheExternalLinksThatOpenInANewWindow()
        Dim hostID As Long = Site.AddHost("links01")
        Site.AddLink(hostID, "https://example.com/wiki", "Wiki")
        Site.AddLink(hostID, "https://example.com/runbook", "Runbook")
        ' A link with an empty name still gets a row, and its URL is used in the sort check below.
        Site.AddLink(hostID, "https://example.com/status", "")
        Site.AddLink(hostID, "https://example.com/Host's_notes?q=a%26b", "Notes")
        Dim page As New PageVisit(Site, hostID)

        Assert.Equal(4, page.RowIDs("RadGrid2").Length)
        Assert.Contains("<a href=""javascript: MM_openBrWindow('https://example.com/wiki');"" class=""GridHyperlink""", page.Html)
        ' The quote stays inside the script string and %26 reaches the window as %26.
        Assert.Contains("MM_openBrWindow('https://example.com/Host\u0027s_notes?q=a%2526b');", page.Html)
        Assert.Matches(">\s*Runbook</a>", page.Html)

        page.PostBack("RadGrid2", "Sort$URL")
        ' By URL, status sorts before wiki. Line feeds are removed because "." does not match a
        ' line feed by default.
        Assert.Matches("status.*wiki", page.Html.Replace(vbLf, ""))
    End Sub

    <Fact>
    Public Sub SortsDocumentIDsAsNumbersBothWays()
        Dim hostID As Long = Site.AddHost("sort01")
        For Each documentID As Long In {700100, 700009, 700010}
            ' The IDs are inserted out of order, 700100 first, so the unsorted order matches
            ' neither expected order.
            Site.Execute("INSERT INTO Documents (DocumentID, HostID, DocumentName, DocumentData) VALUES (@p0, @p1, 'a.txt', X'00')", documentID, hostID)
        Next
        Dim page As New PageVisit(Site, hostID)

        page.PostBack("RadGrid1", "Sort$DocumentID")
        Assert.Equal({700009L, 700010L, 700100L}, page.RowIDs("RadGrid1"))
        ' A second sort on the same column reverses it.
        page.PostBack("RadGrid1", "Sort$DocumentID")
        Assert.Equal({700100L, 700010L, 700009L}, page.RowIDs("RadGrid1"))
    End Sub

    <Fact>
    Public Sub ResetsThePageSizeToTwentyAndToAllRecords()
        Dim page As New PageVisit(Site, HostWithDocuments(25))

        ' LoadPostData reads "3" as the new SelectedIndex. Because it differs from the stored one,
        ' SelectedIndexChanged fires with Items(3).Value. That action sets the page size to 20,
        ' and the combo box is then back at index 0.
        page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "3")
        Assert.Equal(20, page.RowIDs("RadGrid1").Length)
        Assert.Contains("<option value=""0"" data-value="""" selected=""selected""", page.Html)

        ' Index 7 shows all 25 rows on one page, so no pager text is rendered.
        page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "7")
        Assert.Equal(25, page.RowIDs("RadGrid1").Length)
        Assert.DoesNotContain("Page 1 of", page.Html)
    End Sub

    <Fact>
    Public Sub SavesTheLayoutForTheNextVisit()
        Dim hostID As Long = HostWithDocuments(12)
        Dim page As New PageVisit(Site, hostID)
        ' Finally clears every saved layout, of all hosts, even when an assertion fails, so later
        ' visits start without it.
        Try
            page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "3")
            ' Sorting by name twice leaves it descending, which the next visit shows with the down
            ' arrow.
            page.PostBack("RadGrid1", "Sort$DocumentName")
            page.PostBack("RadGrid1", "Sort$DocumentName")
            page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "1")

            Dim nextVisit As New PageVisit(Site, hostID)
            ' The page size of 20 covers all 12 documents, and the saved sort gives the same order
            ' as before.
            Assert.Equal(12, nextVisit.RowIDs("RadGrid1").Length)
            Assert.Equal(page.RowIDs("RadGrid1"), nextVisit.RowIDs("RadGrid1"))
            Assert.Matches("Document Name</a> &#9660;", nextVisit.Html)
        Finally
            Site.Execute("DELETE FROM GridLayouts")
        End Try
    End Sub

    <Fact>
    Public Sub ChoosesTheFileTypeIconByExtension()
        ' The extension after the last dot is matched without regard to case, so "Budget.Q1.XLSX"
        ' gives xlsx. A name without a known extension gets unknown.png.
        Assert.Equal("~/images/filetypes/pdf.png", Passwordstate.Common.ReturnFileTypeImage("report.pdf"))
        Assert.Equal("~/images/filetypes/xlsx.png", Passwordstate.Common.ReturnFileTypeImage("Budget.Q1.XLSX"))
        Assert.Equal("~/images/filetypes/unknown.png", Passwordstate.Common.ReturnFileTypeImage("README"))
        Assert.Equal("~/images/filetypes/unknown.png", Passwordstate.Common.ReturnFileTypeImage("photo.heic"))
    End Sub
End Class
