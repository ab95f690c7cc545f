''' <summary>
''' Tests run Form1 against the real ODBC data source named in Kernel. Exec runs single statements
''' to seed or drop tables, Cells flattens a grid into pipe-joined row strings, and PumpUntil lets
''' timer-driven updates reach the form. The database tests reset Sites and IPList first because all
''' tests share one data source.
''' </summary>
Public Class FormTests

    Private Shared Sub Exec(ByVal sql As String)
        Using conn As New OdbcConnection(Kernel.ConnectionString)
            conn.Open()
            Using cmd As New OdbcCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Pumps the form's events until done holds, for at most five seconds.</summary>
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        ' The deadline lets a condition that never holds fall through to the next assertion, which
        ' then fails instead of hanging.
        Dim stopAt As Date = Now.AddSeconds(5)
        While Not done() AndAlso Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared Function Cells(ByVal grid As DataGridView) As String()
        ' A row holding True, www and /var/www becomes "True|www|/var/www", using each value's
        ' ToString.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
    End Function

    <Fact>
    Public Sub StartupCreatesTablesAndFormShowsTheirRows()
        ' Dropping first makes Startup's CREATE TABLE IF NOT EXISTS really create both tables.
        Exec("DROP TABLE IF EXISTS Sites")
        Exec("DROP TABLE IF EXISTS IPList")
        Kernel.Startup()
        Exec("INSERT INTO Sites VALUES (1, 'www', '/var/www'), (0, 'blog', '/srv/blog')")
        Exec("INSERT INTO IPList VALUES (1, '192.0.2.7', '2026-12-15 10:00')")
        Using f As New Form1()
            f.Show()
            ' Enabled values 1 and 0 are expected to appear as True and False.
            Assert.Equal({"True|www|/var/www", "False|blog|/srv/blog"}, Cells(f.dgvSite))
            Assert.Equal({"True|192.0.2.7|2026-12-15 10:00"}, Cells(f.dgvIPList))
        End Using
    End Sub

    <Fact>
    Public Sub RefreshShowsChangesAndRecoversFromAFailedRead()
        Exec("DELETE FROM Sites")
        Exec("DELETE FROM IPList")
        Exec("INSERT INTO Sites VALUES (1, 'www', '/var/www')")
        Using f As New Form1()
            f.Show()
            ' These changes come after Show, so only the refresh click can bring them into the
            ' grids.
            Exec("INSERT INTO IPList VALUES (0, '198.51.100.1', 'now')")
            Exec("DELETE FROM Sites")
            f.TabControl1.SelectedTab = f.TabPage2
            f.btnRefresh.PerformClick()
            Assert.Equal({"False|198.51.100.1|now"}, Cells(f.dgvIPList))
            Assert.Empty(Cells(f.dgvSite))
            ' A read that fails leaves the connection closed, so the next click works.
            Exec("DROP TABLE IPList")
            ' With IPList dropped, the read inside the click is expected to throw OdbcException.
            Assert.Throws(Of OdbcException)(Sub() f.btnRefresh.PerformClick())
            ' Startup recreates IPList empty, so the following click has a table to read.
            Kernel.Startup()
            f.btnRefresh.PerformClick()
            Assert.Empty(Cells(f.dgvIPList))
        End Using
    End Sub

    <Fact>
    Public Sub LogTabFollowsLogFile()
        Dim logFile As String = IO.Path.Combine(Application.StartupPath, "log.txt")
        IO.File.Delete(logFile)
        Using f As New Form1()
            Dim ticks As Integer = 0
            ' Counting Timer2 ticks ensures at least one tick has run while the log file is
            ' absent.
            AddHandler f.Timer2.Elapsed, Sub() ticks += 1
            f.Show()
            PumpUntil(Function() ticks > 0)
            Assert.Empty(f.lbLogs.Items)
            IO.File.WriteAllLines(logFile, {"started", "locked 192.0.2.7"})
            PumpUntil(Function() f.lbLogs.Items.Count = 2)
            Assert.Equal({"started", "locked 192.0.2.7"}, f.lbLogs.Items.Cast(Of String)())
        End Using
        IO.File.Delete(logFile)
    End Sub

End Class
