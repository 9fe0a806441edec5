' Stand-in for the Edge WebView2 control of the Microsoft.Web.WebView2 package, which needs Windows and the Edge runtime.
' A plain browser: it fetches its Source over HTTP and shows the page's text. Only the members SelnoLor calls are here.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Net
Imports System.Threading.Tasks
Imports System.Windows.Forms

Namespace Microsoft.Web.WebView2.WinForms
    Public Class WebView2
        Inherits TextBox
        Implements ISupportInitialize

        Private _source As Uri

        Public Sub New()
            Multiline = True
            Me.ReadOnly = True
            ScrollBars = ScrollBars.Both
        End Sub

        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As Object
        Public Property DefaultBackgroundColor As Color
        Public Property ZoomFactor As Double

        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                _source = value
                Reload()
            End Set
        End Property

        Public Function EnsureCoreWebView2Async() As Task
            Return Task.CompletedTask
        End Function

        Public Async Sub Reload()
            Try
                Using client As New WebClient()
                    Text = Await client.DownloadStringTaskAsync(_source)
                End Using
            Catch ex As Exception
                Text = ex.Message
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
