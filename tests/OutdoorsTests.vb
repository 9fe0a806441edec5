Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' Mono's Windows Forms is not to be driven from two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Points SiteUrl at a listener on 127.0.0.1 that answers each request with its path and how often that path was asked for.
Public Class OutdoorsTests
    Implements IDisposable

    Private ReadOnly _listener As New HttpListener()
    ''' <summary>
    ''' Counts requests per raw path; the callback threads share it, so it is only touched inside
    ''' the SyncLock in Answer.
    ''' </summary>
    Private ReadOnly _requests As New Dictionary(Of String, Integer)
    Private ReadOnly _site As String
    Private ReadOnly _form As SelnoLor.outdoors

    Public Sub New()
        ' Binding to port 0 lets the system pick a free port; the probe is stopped so HttpListener
        ' can claim that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        _site = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        _listener.Prefixes.Add(_site & "/")
        _listener.Start()
        ' Starts the accept chain; Answer re-arms it for every later request.
        _listener.BeginGetContext(AddressOf Answer, Nothing)
        ' Set before the form is built, since the tests expect its views to load pages from this
        ' listener.
        SelnoLor.My.MySettings.Default("SiteUrl") = _site
        ' Lets awaited downloads resume on this thread, where DoEvents in Shows runs their
        ' continuations.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        _form = New SelnoLor.outdoors()
        _form.Show()
    End Sub

    Private Sub Answer(result As IAsyncResult)
        ' After Close the pending callback still fires, so it stops here instead of accepting
        ' again.
        If Not _listener.IsListening Then Return
        Dim context = _listener.EndGetContext(result)
        _listener.BeginGetContext(AddressOf Answer, Nothing)
        Dim path = context.Request.RawUrl
        SyncLock _requests
            ' The first "/wp-admin" request makes the count 1 and the body "/wp-admin #1"; a
            ' repeat gives "#2".
            _requests(path) = If(_requests.ContainsKey(path), _requests(path), 0) + 1
            Dim body = Encoding.UTF8.GetBytes(path & " #" & _requests(path))
            context.Response.OutputStream.Write(body, 0, body.Length)
        End SyncLock
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' Pumps messages until the text matches or ten seconds pass, then asserts, so a timeout
    ''' reports the actual text.
    ''' </summary>
    Private Shared Sub Shows(view As Control, page As String)
        Dim deadline = DateTime.Now.AddSeconds(10)
        While view.Text <> page AndAlso DateTime.Now < deadline
            Application.DoEvents()
        End While
        Assert.Equal(page, view.Text)
    End Sub

    <Fact>
    Public Sub AdminViewShowsAdminPage()
        Shows(_form.WebView_Admin, "/wp-admin #1")
    End Sub

    <Fact>
    Public Sub WebsiteViewShowsHomePage()
        Shows(_form.WebView_Website, "/ #1")
    End Sub

    <Fact>
    Public Sub BtnRefreshFetchesTheAdminViewsCurrentPage()
        Shows(_form.WebView_Admin, "/wp-admin #1")
        _form.WebView_Admin.Source = New Uri(_site & "/wp-admin/edit.php")
        Shows(_form.WebView_Admin, "/wp-admin/edit.php #1")
        ' Only a fresh request raises the count to 2.
        _form.BtnRefresh.PerformClick()
        Shows(_form.WebView_Admin, "/wp-admin/edit.php #2")
    End Sub

    <Fact>
    Public Sub Button1FetchesTheWebsiteAgain()
        Shows(_form.WebView_Website, "/ #1")
        _form.TabControl1.SelectedTab = _form.TabPage2
        _form.Button1.PerformClick()
        Shows(_form.WebView_Website, "/ #2")
    End Sub

    ''' <summary>
    ''' The form is disposed before the listener closes, so no view is left fetching from a closed
    ''' listener.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        _listener.Close()
    End Sub
End Class
