''' <summary>
''' Loads two database tables into grids when the form opens and on each Refresh click, and mirrors
''' a log file into a list box on each Timer2 tick. Load builds the log path and the ODBC connection
''' before the first refresh, and RefreshData opens that shared connection only for the two reads.
''' The rows read are kept in siteList and ipList as well as shown. The two links open web pages
''' through the shell.
''' </summary>
Public Class Form1

    Private appPath As String
    Private conn As System.Data.Odbc.OdbcConnection
    Private logPath As String
    Private siteList As System.Collections.ArrayList
    Private ipList As System.Collections.ArrayList

    ''' <summary>
    ''' A shared constructor runs once before the first Form1 is built, so Kernel.Startup precedes
    ''' the use of Kernel.ConnectionString in Load.
    ''' </summary>
    Shared Sub New()
        Kernel.Startup()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        appPath = System.Windows.Forms.Application.StartupPath
        logPath = System.IO.Path.Combine(appPath, "log.txt")
        conn = New System.Data.Odbc.OdbcConnection(Kernel.ConnectionString)
        RefreshData()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Private Sub RefreshData()
        conn.Open()
        Try
            siteList = ReadRows("SELECT Enabled, SiteName, SitePath FROM Sites", dgvSite)
            ipList = ReadRows("SELECT Locked, IP, LockTime FROM IPList", dgvIPList)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads a flag and two texts a row through the open conn, and shows them in grid.
    ''' </summary>
    Private Function ReadRows(ByVal sql As String, ByVal grid As System.Windows.Forms.DataGridView) As System.Collections.ArrayList
        Dim rows As New System.Collections.ArrayList()
        Using cmd As New System.Data.Odbc.OdbcCommand(sql, conn), reader As System.Data.Odbc.OdbcDataReader = cmd.ExecuteReader()
            While reader.Read()
                ' Column 0 must convert with CBool, e.g. 1 gives True; the other two columns are
                ' stored as returned.
                rows.Add(New Object() {CBool(reader(0)), reader(1), reader(2)})
            End While
        End Using
        ' The grid is cleared only after every row has been read, so a failing query leaves its
        ' old rows in view.
        grid.Rows.Clear()
        For Each row As Object() In rows
            grid.Rows.Add(row)
        Next
        Return rows
    End Function

    Private Sub Timer2_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        correctLog()
    End Sub

    Private Sub correctLog()
        Dim lines As String() = New String() {}
        If System.IO.File.Exists(logPath) Then lines = System.IO.File.ReadAllLines(logPath)
        ' With no log file the array is empty, which clears the list; an unchanged file skips the
        ' rebuild on each tick.
        If lbLogs.Items.Cast(Of String)().SequenceEqual(lines) Then Return
        lbLogs.Items.Clear()
        lbLogs.Items.AddRange(lines)
    End Sub

    Private Sub lnkRegister_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRegister.LinkClicked
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.vendor-site.example/register.aspx")
    End Sub

    Private Sub lnkHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHomePage.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub

End Class
