Public Class Form1

    Private appPath As String
    Private conn As System.Data.Odbc.OdbcConnection
    Private logPath As String
    Private siteList As System.Collections.ArrayList
    Private ipList As System.Collections.ArrayList

    ''' <summary>
    ''' Runs once, before the first Form1 is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        Kernel.Startup()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub
    ''' <summary>
    ''' Timer2 is a System.Timers.Timer, so unless SynchronizingObject is set, Elapsed runs on a
    ''' thread-pool thread, not the UI thread.
    ''' </summary>
    Private Sub Timer2_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        correctLog()
    End Sub

    Private Sub lnkRegister_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRegister.LinkClicked
        ' Opens the URL in the default browser.
        System.Diagnostics.Process.Start("http://www.vendor-site.example/register.aspx")
    End Sub

    Private Sub lnkHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHomePage.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub

End Class
