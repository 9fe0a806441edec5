Imports System.Reflection
Imports Xunit

Public Class SplashScreenTests
    <Fact>
    Public Sub LoadedSplashShowsVersionAndCopyright()
        Using splash As New SelnoLor.SplashScreen()
            ' Show raises the form's Load event, so label text set during loading is in place
            ' before the asserts read it.
            splash.Show()
            Dim copyright = GetType(SelnoLor.SplashScreen).Assembly.GetCustomAttribute(Of AssemblyCopyrightAttribute)()
            Assert.Equal(SelnoLor.My.MySettings.Default.Version, splash.Version.Text)
            Assert.Equal(copyright.Copyright, splash.Copyright.Text)
        End Using
    End Sub
End Class
