Imports System.Net
Imports System.Net.Sockets
Imports Mono.Data.Sqlite

''' <summary>
''' A copy of the built site (src/) with a database of its own, served by hosting/start on free
''' ports of 127.0.0.1 for as long as the tests run.
''' </summary>
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' The process running hosting/start; Dispose stops it with SIGTERM.
    ''' </summary>
    Private ReadOnly Server As Process
    Private ReadOnly Root As String
    Public ReadOnly Url As String

    ''' <summary>
    ''' Walks up from the test binaries to the folder holding hosting/start, copies its src tree
    ''' into a fresh temporary root, starts the server on a free port and polls until the host page
    ''' answers.
    ''' </summary>
    Public Sub New()
        Dim project As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(project, "hosting", "start"))
            project = Path.GetDirectoryName(project)
        Loop
        ' The GUID in "N" format (32 hex digits, no hyphens) gives each run its own directory.
        Root = Path.Combine(Path.GetTempPath(), "host-page-tests-" & Guid.NewGuid().ToString("N"))
        Dim source As String = Path.Combine(project, "src")
        For Each file As String In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
            ' For example, with source /p/src, the file /p/src/hosts/host.aspx becomes
            ' hosts/host.aspx.
            Dim relative As String = file.Substring(source.Length + 1)
            ' Skips build output under obj, and any .db file, so no database file is copied from
            ' src.
            If relative.StartsWith("obj") OrElse relative.EndsWith(".db") Then Continue For
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Root, relative)))
            IO.File.Copy(file, Path.Combine(Root, relative))
        Next
        Dim port As Integer = FreePort()
        Url = "http://127.0.0.1:" & port
        ' Runs bash with the script, the port and the root; the quotes keep paths that contain
        ' spaces as single arguments.
        Server = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(project, "hosting", "start") & """ " & port & " """ & Root & """") With {.UseShellExecute = False})
        Dim started As DateTime = DateTime.Now
        Do
            Try
                Using client As New HttpClient()
                    ' A request for HostID=0 serves as the readiness probe, and only a success
                    ' status ends the wait.
                    If client.GetAsync(Url & "/hosts/host.aspx?HostID=0").Result.IsSuccessStatusCode Then Exit Do
                End Using
            Catch ex As AggregateException
                ' A refused connection surfaces as an AggregateException from .Result; once 90
                ' seconds have passed, the last one is rethrown and fixture construction fails.
                If DateTime.Now - started > TimeSpan.FromSeconds(90) Then Throw
            End Try
            Threading.Thread.Sleep(500)
        Loop
    End Sub

    ''' <summary>A port that is free, with the next one (the FastCGI server's) free too.</summary>
    Private Shared Function FreePort() As Integer
        Dim random As New Random()
        Do
            ' Random.Next excludes its upper bound, so candidates run from 20000 to 59999.
            Dim port As Integer = random.Next(20000, 60000)
            Try
                ' Briefly binds each port of the pair; if either is taken, the SocketException
                ' leads to a new random pick.
                For Each candidate As Integer In {port, port + 1}
                    Dim listener As New TcpListener(IPAddress.Loopback, candidate)
                    listener.Start()
                    listener.Stop()
                Next
                Return port
            Catch ex As SocketException
            End Try
        Loop
    End Function

    ''' <summary>Runs SQL on the site's database and returns the last inserted row's ID.</summary>
    Public Function Execute(sql As String, ParamArray values As Object()) As Long
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Root, "App_Data", "hosts.db"))
            connection.Open()
            ' ExecuteScalar reads the first result set. An INSERT yields none, so the row ID is
            ' returned; after a multi-row insert it is the last row's ID. For a SELECT, the
            ' query's own first value comes back instead.
            Using command As New SqliteCommand(sql & "; SELECT last_insert_rowid();", connection)
                For i As Integer = 0 To values.Length - 1
                    ' Values bind by position to @p0, @p1 and so on, and SQL may use one name
                    ' several times.
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return CLng(command.ExecuteScalar())
            End Using
        End Using
    End Function

    Public Function Count(table As String, hostID As Long) As Long
        ' Returns the count rather than a row ID, because COUNT(*) produces the first result set.
        Return Execute("SELECT COUNT(*) FROM " & table & " WHERE HostID = @p0", hostID)
    End Function

    ''' <summary>A host with every property set.</summary>
    Public Function AddHost(name As String, Optional siteLocation As String = "Internal") As Long
        Return Execute("INSERT INTO Hosts (HostName, SiteLocation, Notes, HostType, OperatingSystem, VirtualMachine, VirtualMachineType, InternalIP, ExternalIP, MACAddress, " &
                       "DatabaseServer, SQLInstanceName, DatabasePort, RemoteConnectionType, RemoteConnectionPort) VALUES (@p0, @p1, 'Patched <monthly>', 'Server', 'Debian 12', 'Yes', " &
                       "'KVM', '10.0.0.5', '203.0.113.5', '00:11:22:33:44:55', 'SQL Server', 'MSSQL01', '1433', 'SSH', 2222)", name, siteLocation)
    End Function

    ''' <summary>
    ''' When data is omitted, the stored bytes are the five ASCII bytes of "Hello", which match the
    ''' fixed '5 bytes' FileSize.
    ''' </summary>
    Public Function AddDocument(hostID As Long, name As String, Optional description As String = "A document", Optional data As Byte() = Nothing) As Long
        Return Execute("INSERT INTO Documents (HostID, DocumentName, DocumentDescription, Modified, ModifiedBy, FileSize, DocumentData) VALUES (@p0, @p1, @p2, '2026-03-04 05:06:07', 'alice', '5 bytes', @p3)",
                       hostID, name, description, If(data, Text.Encoding.ASCII.GetBytes("Hello")))
    End Function

    Public Function AddLink(hostID As Long, url As String, description As String) As Long
        Return Execute("INSERT INTO ExternalLinks (HostID, URL, Description) VALUES (@p0, @p1, @p2)", hostID, url, description)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Waits for kill itself, then up to 10 seconds for the server, and deletes the copy
        ' whether or not the server has exited by then.
        Process.Start("kill", "-TERM " & Server.Id).WaitForExit()
        Server.WaitForExit(10000)
        Directory.Delete(Root, True)
    End Sub
End Class

''' <summary>
''' xUnit builds one Site for every class in the "Site" collection and disposes it after the last
''' one runs.
''' </summary>
<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class

''' <summary>One person's visit to the host page: each postback sends back the page's own hidden fields.</summary>
Public Class PageVisit
    ''' <summary>
    ''' Each visit has its own cookie container, so cookies carry across that visit's postbacks but
    ''' are not shared with other visits.
    ''' </summary>
    Private ReadOnly Client As New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer()})
    Private ReadOnly Url As String
    Public Html As String

    Public Sub New(site As Site, hostID As Object)
        Url = site.Url & "/hosts/host.aspx?HostID=" & CStr(hostID)
        Html = Client.GetStringAsync(Url).Result
    End Sub

    ''' <summary>Posts the form back as __doPostBack(target, argument) would, with extra form fields.</summary>
    Public Function PostBack(target As String, argument As String, ParamArray fields As String()) As HttpResponseMessage
        Dim form As New List(Of String) From {"__EVENTTARGET", target, "__EVENTARGUMENT", argument}
        ' Collects hidden fields whose names are "__" followed by capitals, such as __VIEWSTATE,
        ' and HTML-decodes their values as the browser would; the page's own target and argument
        ' fields are dropped because they are set above.
        For Each hidden As Match In Regex.Matches(Html, "<input type=""hidden"" name=""(__[A-Z]+)""[^>]*? value=""([^""]*)""")
            If hidden.Groups(1).Value <> "__EVENTTARGET" AndAlso hidden.Groups(1).Value <> "__EVENTARGUMENT" Then form.AddRange({hidden.Groups(1).Value, HttpUtility.HtmlDecode(hidden.Groups(2).Value)})
        Next
        ' Extra fields come as name, value pairs. With an odd count, the last name is dropped
        ' because form.Count \ 2 rounds down.
        form.AddRange(fields)
        ' For example, target RadAjaxManager1 and argument Refresh give
        ' "__EVENTTARGET=RadAjaxManager1&__EVENTARGUMENT=Refresh&…".
        Dim body As String = String.Join("&", Enumerable.Range(0, form.Count \ 2).Select(Function(i) HttpUtility.UrlEncode(form(2 * i)) & "=" & HttpUtility.UrlEncode(form(2 * i + 1))))
        Dim response As HttpResponseMessage = Client.PostAsync(Url, New StringContent(body, System.Text.Encoding.UTF8, "application/x-www-form-urlencoded")).Result
        ' Only HTML replies replace Html, so after any other reply the next postback reuses the
        ' previous page's hidden fields.
        If response.Content.Headers.ContentType.MediaType = "text/html" Then Html = response.Content.ReadAsStringAsync().Result
        Return response
    End Function

    ''' <summary>The text of the element with this id (a label's value).</summary>
    Public Function Text(id As String) As String
        ' The id goes into the pattern unescaped, and the span's text must contain no tags; with
        ' no match the result is an empty string.
        Return Regex.Match(Html, "<span id=""" & id & """[^>]*>([^<]*)</span>").Groups(1).Value
    End Function

    ''' <summary>The IDs in a grid's rows, from the row's hiddenValues, in the order shown.</summary>
    Public Function RowIDs(grid As String) As Long()
        ' Matches link buttons with ids such as RadGrid1_Row0_LinkButton1_0 and takes the digits
        ' just before the "¿" that ends hiddenValues.
        Return Regex.Matches(Html, "id=""" & grid & "_Row\d+_LinkButton1_\d+""[^>]*hiddenValues=""(\d+)¿""").Cast(Of Match)().Select(Function(m) CLng(m.Groups(1).Value)).ToArray()
    End Function

    ''' <summary>The postback target of the row menu in the row showing this ID.</summary>
    Public Function RowMenu(grid As String, menu As String, id As Long) As String
        ' For example, an ID shown in the second row gives "RadGrid1$Row1$" followed by the menu;
        ' an ID not in the grid gives "Row-1".
        Return grid & "$Row" & Array.IndexOf(RowIDs(grid), id) & "$" & menu
    End Function
End Class
