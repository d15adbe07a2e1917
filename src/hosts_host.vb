Imports Mono.Data.Sqlite
Imports Telerik.Web.UI

''' <summary>
''' Code-behind of ~/hosts/host.aspx: one host, named by ?HostID=, with its properties, documents,
''' external links and remote-session launcher.
''' </summary>
Partial Public Class hosts_host
    Inherits System.Web.UI.Page

    ''' <summary>The site location whose hosts need no Remote Site Locations subscription.</summary>
    Private Const DefaultSiteLocation As String = "Internal"

    Private HostID As Integer
    Private Host As DataRow

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Integer.TryParse(Request.QueryString("HostID"), HostID) Then ShowHost()
        If Host Is Nothing Then
            TitleLabel.Text = "Host not found"
            RadDockLayout1.Visible = False
            Return
        End If
        If CStr(Host("SiteLocation")) <> DefaultSiteLocation AndAlso Not Subscriptions.IsActive("Remote Site Locations") Then
            SubscriptionAlert.Visible = True
            RemoteSessionButton.Enabled = False
            ManualRemoteSessionButton.Enabled = False
        End If
        If Not IsPostBack Then
            For Each grid As RadGrid In {RadGrid1, RadGrid2}
                RestoreGridLayout(grid)
            Next
        End If
    End Sub

    ''' <summary>Reads the host and fills its properties and the remote-session launcher.</summary>
    Private Sub ShowHost()
        Dim hosts As DataTable = Query("SELECT h.*, (SELECT COUNT(*) FROM LinkedCredentials c WHERE c.HostID = h.HostID) AS Credentials, " &
                                       "(SELECT COUNT(*) FROM RemoteSessions s WHERE s.HostID = h.HostID) AS Sessions FROM Hosts h WHERE h.HostID = @p0", HostID)
        If hosts.Rows.Count = 0 Then Return
        Host = hosts.Rows(0)
        TitleLabel.Text = HttpUtility.HtmlEncode(Host("HostName"))
        For Each field As Label In {SiteLocation, HostName, HostType, OperatingSystem, VirtualMachine, VirtualMachineType, InternalIP, ExternalIP, MACAddress, DatabaseServer, SQLInstanceName}
            field.Text = HttpUtility.HtmlEncode(Host(field.ID))
        Next
        RemoteConnectionPortNumber.Text = HttpUtility.HtmlEncode(Host("DatabasePort"))
        NotesImage.Visible = CStr(Host("Notes")) <> ""
        RadToolTip1.Text = HttpUtility.HtmlEncode(Host("Notes"))
        Permalink.Text = HttpUtility.HtmlEncode(Request.Url.GetLeftPart(UriPartial.Path) & "?HostID=" & HostID)
        SiteLocation2.Text = SiteLocation.Text
        RemoteConnectionType.Text = HttpUtility.HtmlEncode(Host("RemoteConnectionType"))
        RemoteConnectionPort.Text = CStr(Host("RemoteConnectionPort"))
        CredentialsFound.Text = CStr(Host("Credentials"))
        TotalSessions.Text = CStr(Host("Sessions"))
    End Sub

    Protected Sub RadGrid1_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = Query("SELECT DocumentID, HostID, DocumentName, DocumentDescription, Modified, ModifiedBy, FileSize FROM Documents WHERE HostID = @p0", HostID)
    End Sub

    Protected Sub RadGrid2_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource
        RadGrid2.DataSource = Query("SELECT LinkID, URL, Description FROM ExternalLinks WHERE HostID = @p0", HostID)
    End Sub

    ''' <summary>
    ''' The grid layout actions: Save keeps the grid's page size (0 for all rows) and sort for the
    ''' signed-in user, 10 to 50 set the page size, 0 shows every row. The combo then shows its
    ''' prompt item again.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged, GridActionsComboBox2.SelectedIndexChanged
        Dim grid As RadGrid = If(sender Is GridActionsComboBox, RadGrid1, RadGrid2)
        Select Case e.Value
            Case "Save"
                Execute("INSERT OR REPLACE INTO GridLayouts (UserName, GridName, PageSize, SortExpression) VALUES (@p0, @p1, @p2, @p3)",
                        User.Identity.Name, grid.ID, If(grid.AllowPaging, grid.PageSize, 0), grid.MasterTableView.SortExpressions.GetSortString())
            Case "0"
                grid.AllowPaging = False
                grid.Rebind()
            Case "10", "20", "30", "40", "50"
                grid.AllowPaging = True
                grid.PageSize = CInt(e.Value)
                grid.CurrentPageIndex = 0
                grid.Rebind()
        End Select
        DirectCast(sender, RadComboBox).SelectedIndex = 0
    End Sub

    ''' <summary>The documents' row menu, whose items are told apart by their Text.</summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim documentID As Object = RowKey(sender, "DocumentID")
        Select Case e.Item.Text
            Case "Delete"
                If Execute("DELETE FROM Documents WHERE DocumentID = @p0", documentID) = 0 Then CallClient("alert", "The document no longer exists.")
                RadGrid1.Rebind()
            Case "Download Document"
                SendDocument(documentID, "attachment")
            Case "Edit Properties"
                CallClient("ShowDialog", "EditDocument.aspx?DocumentID=" & CStr(documentID))
            Case "Upload Updated Document"
                CallClient("ShowDialog", "UploadDocument.aspx?DocumentID=" & CStr(documentID))
        End Select
    End Sub

    ''' <summary>The links' row menu.</summary>
    Protected Sub RadMenu2_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim linkID As Object = RowKey(sender, "LinkID")
        Select Case e.Item.Text
            Case "Delete"
                If Execute("DELETE FROM ExternalLinks WHERE LinkID = @p0", linkID) = 0 Then CallClient("alert", "The link no longer exists.")
                RadGrid2.Rebind()
            Case "Edit Properties"
                CallClient("ShowDialog", "EditLink.aspx?LinkID=" & CStr(linkID))
        End Select
    End Sub

    ''' <summary>hiddenDocumentProperties holds the clicked row's hiddenValues: the DocumentID, then ¿.</summary>
    Protected Sub OpenDocument(sender As Object, e As EventArgs)
        SendDocument(hiddenDocumentProperties.Value.Split("¿"c)(0), "inline")
    End Sub

    Protected Sub DownloadDocument(sender As Object, e As EventArgs)
        SendDocument(hiddenDocumentProperties.Value.Split("¿"c)(0), "attachment")
    End Sub

    ''' <summary>Answers with the document's bytes, shown inline or downloaded as an attachment.</summary>
    Private Sub SendDocument(documentID As Object, disposition As String)
        Dim documents As DataTable = Query("SELECT DocumentName, DocumentData FROM Documents WHERE DocumentID = @p0", documentID)
        If documents.Rows.Count = 0 Then
            CallClient("alert", "The document no longer exists.")
            Return
        End If
        Dim name As String = CStr(documents.Rows(0)("DocumentName"))
        Response.Clear()
        Response.ContentType = MimeMapping.GetMimeMapping(name)
        Response.AddHeader("Content-Disposition", disposition & "; filename=""" & name & """")
        Response.BinaryWrite(CType(documents.Rows(0)("DocumentData"), Byte()))
        Response.End()
    End Sub

    ''' <summary>
    ''' A row menu's row is its naming container; every row's menu is wired to the same handler,
    ''' so the row is found from the sender.
    ''' </summary>
    Private Shared Function RowKey(menu As Object, keyName As String) As Object
        Return DirectCast(DirectCast(menu, Control).NamingContainer, GridDataItem).GetDataKeyValue(keyName)
    End Function

    ''' <summary>Has the answered page call a client function: alert, or ShowDialog, which opens a dialog of the larger program.</summary>
    Private Sub CallClient(functionName As String, argument As String)
        ClientScript.RegisterStartupScript(GetType(Page), functionName, functionName & "('" & HttpUtility.JavaScriptStringEncode(argument) & "');", True)
    End Sub

    ''' <summary>
    ''' Records a remote session and answers with the script that opens the host's connection in
    ''' the user's remote-session client: Launch with the first linked credential's user name, the
    ''' manual launch without one. Disabled buttons (no subscription) launch nothing.
    ''' </summary>
    Protected Sub RemoteSessionButton_Click(sender As Object, e As EventArgs) Handles RemoteSessionButton.Click, ManualRemoteSessionButton.Click
        If Not DirectCast(sender, LinkButton).Enabled Then Return
        Dim userName As String = ""
        If sender Is RemoteSessionButton Then
            For Each credential As DataRow In Query("SELECT UserName FROM LinkedCredentials WHERE HostID = @p0 ORDER BY CredentialID LIMIT 1", HostID).Rows
                userName = CStr(credential("UserName"))
            Next
        End If
        Execute("INSERT INTO RemoteSessions (HostID, UserName) VALUES (@p0, @p1)", HostID, userName)
        ShowHost()
        Dim connection As String = CStr(Host("RemoteConnectionType")).ToLowerInvariant() & "://" & If(userName = "", "", Uri.EscapeDataString(userName) & "@") &
                                   CStr(Host("HostName")) & ":" & CStr(Host("RemoteConnectionPort"))
        ClientScript.RegisterStartupScript(GetType(Page), "launch", "window.location.href = '" & HttpUtility.JavaScriptStringEncode(connection) & "';", True)
    End Sub

    ''' <summary>The larger program's dialogs ask for this when they close: both grids show their rows anew.</summary>
    Protected Sub RadAjaxManager1_AjaxRequest(sender As Object, e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        RadGrid1.Rebind()
        RadGrid2.Rebind()
    End Sub

    Private Sub RestoreGridLayout(grid As RadGrid)
        For Each layout As DataRow In Query("SELECT PageSize, SortExpression FROM GridLayouts WHERE UserName = @p0 AND GridName = @p1", User.Identity.Name, grid.ID).Rows
            grid.AllowPaging = CInt(layout("PageSize")) > 0
            If grid.AllowPaging Then grid.PageSize = CInt(layout("PageSize"))
            grid.MasterTableView.SortExpressions.AddSortExpression(CStr(layout("SortExpression")))
        Next
    End Sub

    Private Function OpenDatabase() As SqliteConnection
        Dim file As String = Server.MapPath(ConfigurationManager.AppSettings("DatabaseFile"))
        Dim create As Boolean = Not IO.File.Exists(file)
        Dim connection As New SqliteConnection("Data Source=" & file)
        connection.Open()
        If create Then
            Using command As New SqliteCommand(IO.File.ReadAllText(Server.MapPath("~/App_Data/schema.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End If
        Return connection
    End Function

    Private Function Command(connection As SqliteConnection, sql As String, values As Object()) As SqliteCommand
        Dim result As New SqliteCommand(sql, connection)
        For i As Integer = 0 To values.Length - 1
            result.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return result
    End Function

    ''' <summary>Runs a query whose parameters are named @p0, @p1, ... in the order of values.</summary>
    Private Function Query(sql As String, ParamArray values As Object()) As DataTable
        Dim table As New DataTable()
        Using connection As SqliteConnection = OpenDatabase(), adapter As New SqliteDataAdapter(Command(connection, sql, values))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Private Function Execute(sql As String, ParamArray values As Object()) As Integer
        Using connection As SqliteConnection = OpenDatabase()
            Return Command(connection, sql, values).ExecuteNonQuery()
        End Using
    End Function
End Class
