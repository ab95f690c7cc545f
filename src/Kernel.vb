''' <summary>
''' What the whole program shares: its data source, and the start-up that readies its tables.
''' </summary>
Public Module Kernel

    Public Const ConnectionString As String = "DSN=Manager"

    Public Sub Startup()
        Using conn As New System.Data.Odbc.OdbcConnection(ConnectionString)
            conn.Open()
            For Each sql As String In New String() { _
                "CREATE TABLE IF NOT EXISTS Sites (Enabled INTEGER, SiteName VARCHAR(255), SitePath VARCHAR(255))", _
                "CREATE TABLE IF NOT EXISTS IPList (Locked INTEGER, IP VARCHAR(45), LockTime VARCHAR(32))"}
                Using cmd As New System.Data.Odbc.OdbcCommand(sql, conn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

End Module
