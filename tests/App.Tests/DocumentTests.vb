''' <summary>Opening a document, the documents' row menu and the links' row menu.</summary>
<Collection("Site")>
Public Class DocumentTests
    ''' <summary>
    ''' xUnit passes this in through the constructor, so every test in the "Site" collection works
    ''' against the same site and database.
    ''' </summary>
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub OpensADocumentInlineWithItsContentType()
        Dim hostID As Long = Site.AddHost("docs01")
        ' The bytes include 0 and 255, so the assertion below shows the body is returned byte for
        ' byte and not as text.
        Dim documentID As Long = Site.AddDocument(hostID, "notes.txt", data:=New Byte() {104, 105, 0, 255})
        Dim page As New PageVisit(Site, hostID)

        Dim response As HttpResponseMessage = page.PostBack("OpenDocumentButton", "", "hiddenDocumentProperties", documentID & "¿")

        Assert.Equal("text/plain", response.Content.Headers.ContentType.MediaType)
        ' Opening sends the file inline; the row menu's download sends it as an attachment
        ' instead.
        Assert.Equal("inline; filename=""notes.txt""", String.Join(",", response.Content.Headers.GetValues("Content-Disposition")))
        Assert.Equal(New Byte() {104, 105, 0, 255}, response.Content.ReadAsByteArrayAsync().Result)
    End Sub

    <Fact>
    Public Sub ReportsADocumentDeletedInTheMeantime()
        Dim hostID As Long = Site.AddHost("docs02")
        Dim documentID As Long = Site.AddDocument(hostID, "gone.pdf")
        Dim page As New PageVisit(Site, hostID)
        ' The row is removed after the page has loaded, so the grid still lists it and both the
        ' open button and the row menu act on a document that is gone.
        Site.Execute("DELETE FROM Documents WHERE DocumentID = @p0", documentID)

        Dim response As HttpResponseMessage = page.PostBack("OpenDocumentButton", "", "hiddenDocumentProperties", documentID & "¿")

        ' A missing document gives a normal page carrying an alert, not an error status.
        Assert.True(response.IsSuccessStatusCode)
        Assert.Contains("alert('The document no longer exists.');", page.Html)
        ' RaisePostBackEvent splits "0:0" at the colon and walks Items(0) then its Items(0), so
        ' this clicks the first child of the first root item, which DeletesADocumentFromItsRowMenu
        ' shows to be delete.
        page.PostBack(page.RowMenu("RadGrid1", "RadMenu1", documentID), "0:0")
        Assert.Contains("alert('The document no longer exists.');", page.Html)
        ' The menu postback also reloads the grid, which leaves no rows.
        Assert.Empty(page.RowIDs("RadGrid1"))
    End Sub

    <Fact>
    Public Sub DeletesADocumentFromItsRowMenu()
        Dim hostID As Long = Site.AddHost("docs03")
        Dim kept As Long = Site.AddDocument(hostID, "kept.pdf")
        Dim deleted As Long = Site.AddDocument(hostID, "deleted.pdf")
        Dim page As New PageVisit(Site, hostID)

        ' Two documents let the test show that only the chosen row goes, both in the grid and in
        ' the table.
        page.PostBack(page.RowMenu("RadGrid1", "RadMenu1", deleted), "0:0")

        Assert.Equal({kept}, page.RowIDs("RadGrid1"))
        Assert.Equal(1, Site.Count("Documents", hostID))
    End Sub

    <Fact>
    Public Sub DownloadsADocumentFromItsRowMenu()
        Dim hostID As Long = Site.AddHost("docs04")
        ' An earlier document means the target is not the first row, so the menu must act on its
        ' own row.
        Site.AddDocument(hostID, "first.pdf")
        Dim documentID As Long = Site.AddDocument(hostID, "report.pdf")
        Dim page As New PageVisit(Site, hostID)

        Dim response As HttpResponseMessage = page.PostBack(page.RowMenu("RadGrid1", "RadMenu1", documentID), "0:1")

        Assert.Equal("application/pdf", response.Content.Headers.ContentType.MediaType)
        Assert.Equal("attachment; filename=""report.pdf""", String.Join(",", response.Content.Headers.GetValues("Content-Disposition")))
        ' No data was passed to AddDocument, so the body is whatever it stores by default.
        Assert.Equal("Hello", response.Content.ReadAsStringAsync().Result)
    End Sub

    <Fact>
    Public Sub OpensTheLargerProgramsDialogsForADocument()
        Dim hostID As Long = Site.AddHost("docs05")
        Dim documentID As Long = Site.AddDocument(hostID, "a.txt")
        Dim page As New PageVisit(Site, hostID)

        ' "0:3" resolves to the fourth child of the first root item, which is expected to open the
        ' upload dialog for this document.
        page.PostBack(page.RowMenu("RadGrid1", "RadMenu1", documentID), "0:3")

        Assert.Contains("ShowDialog('UploadDocument.aspx?DocumentID=" & documentID & "');", page.Html)
    End Sub

    <Fact>
    Public Sub DeletesALinkFromItsRowMenu()
        Dim hostID As Long = Site.AddHost("links03")
        Dim kept As Long = Site.AddLink(hostID, "https://example.com/kept", "Kept")
        Dim deleted As Long = Site.AddLink(hostID, "https://example.com/deleted", "Deleted")
        Dim page As New PageVisit(Site, hostID)

        page.PostBack(page.RowMenu("RadGrid2", "RadMenu2", deleted), "0:0")

        Assert.Equal({kept}, page.RowIDs("RadGrid2"))
        Assert.Equal(1, Site.Count("ExternalLinks", hostID))
        ' In the links menu "0:1" opens the edit dialog, where the documents menu downloads.
        page.PostBack(page.RowMenu("RadGrid2", "RadMenu2", kept), "0:1")
        Assert.Contains("ShowDialog('EditLink.aspx?LinkID=" & kept & "');", page.Html)
    End Sub
End Class
