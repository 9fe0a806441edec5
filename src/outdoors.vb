''' <summary>
''' Shows the configured site in two WebView2 views: load awaits the admin view's initialization,
''' then opens /wp-admin there and the site root in the other; each button reloads one view.
''' </summary>
Public Class outdoors

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        WebView_Admin.Reload()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WebView_Website.Reload()
    End Sub

    Private Async Sub outdoors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await WebView_Admin.EnsureCoreWebView2Async()
        WebView_Admin.Source = New Uri(My.Settings.SiteUrl & "/wp-admin")
        WebView_Website.Source = New Uri(My.Settings.SiteUrl)
    End Sub
End Class
