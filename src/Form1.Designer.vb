<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dgvSite = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dgvIPList = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lnkRegister = New System.Windows.Forms.LinkLabel()
        Me.lnkHomePage = New System.Windows.Forms.LinkLabel()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lbLogs = New System.Windows.Forms.ListBox()
        Me.Timer2 = New System.Timers.Timer()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvSite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvIPList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgvSite)
        Me.TabPage1.Text = "Sites"
        '
        'dgvSite
        '
        Me.dgvSite.AllowUserToAddRows = False
        Me.dgvSite.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvSite.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Enabled"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Site"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Path"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dgvIPList)
        Me.TabPage2.Controls.Add(Me.btnRefresh)
        Me.TabPage2.Text = "Locked IPs"
        '
        'dgvIPList
        '
        Me.dgvIPList.AllowUserToAddRows = False
        Me.dgvIPList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.dgvIPList.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Column1
        '
        Me.Column1.HeaderText = "Locked"
        '
        'Column2
        '
        Me.Column2.HeaderText = "IP"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Lock time"
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnRefresh.Text = "Refresh"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lnkHomePage)
        Me.TabPage3.Controls.Add(Me.lnkRegister)
        Me.TabPage3.Text = "About"
        '
        'lnkRegister
        '
        Me.lnkRegister.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkRegister.Text = "Register"
        '
        'lnkHomePage
        '
        Me.lnkHomePage.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnkHomePage.Text = "Home page"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lbLogs)
        Me.TabPage6.Text = "Log"
        '
        'lbLogs
        '
        Me.lbLogs.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000.0R
        Me.Timer2.SynchronizingObject = Me
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.TabControl1)
        Me.Text = "Manager"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.dgvSite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.dgvIPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnSaveSite As System.Windows.Forms.Button
    Friend WithEvents dgvSite As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvIPList As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkRegister As System.Windows.Forms.LinkLabel
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lnkHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSaveUser As System.Windows.Forms.Button
    Friend WithEvents authFSW As System.IO.FileSystemWatcher
    Friend WithEvents pbAuthPass As System.Windows.Forms.PictureBox
    Friend WithEvents txtAuthStat As System.Windows.Forms.TextBox
    Friend WithEvents pbAuthFailed As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nudLockTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSaveSetting As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnRstServ As System.Windows.Forms.Button
    Friend WithEvents sc1 As System.ServiceProcess.ServiceController
    Friend WithEvents labServStat As System.Windows.Forms.Label
    Friend WithEvents labServStatBlank As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents lbLogs As System.Windows.Forms.ListBox
    Friend WithEvents logFileFSW As System.IO.FileSystemWatcher
    Friend WithEvents btnClearLog As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents labCV0 As System.Windows.Forms.Label
    Friend WithEvents labSiteName0 As System.Windows.Forms.Label
    Friend WithEvents tlpCounter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PB7 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB0 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB2 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB3 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB4 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB6 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB9 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB5 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB8 As System.Windows.Forms.ProgressBar
    Friend WithEvents labSiteName1 As System.Windows.Forms.Label
    Friend WithEvents labSiteName2 As System.Windows.Forms.Label
    Friend WithEvents labSiteName3 As System.Windows.Forms.Label
    Friend WithEvents labSiteName4 As System.Windows.Forms.Label
    Friend WithEvents labSiteName5 As System.Windows.Forms.Label
    Friend WithEvents labSiteName6 As System.Windows.Forms.Label
    Friend WithEvents labSiteName7 As System.Windows.Forms.Label
    Friend WithEvents labSiteName8 As System.Windows.Forms.Label
    Friend WithEvents labSiteName9 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents labCV9 As System.Windows.Forms.Label
    Friend WithEvents labCV1 As System.Windows.Forms.Label
    Friend WithEvents labCV2 As System.Windows.Forms.Label
    Friend WithEvents labCV3 As System.Windows.Forms.Label
    Friend WithEvents labCV4 As System.Windows.Forms.Label
    Friend WithEvents labCV5 As System.Windows.Forms.Label
    Friend WithEvents labCV6 As System.Windows.Forms.Label
    Friend WithEvents labCV7 As System.Windows.Forms.Label
    Friend WithEvents labCV8 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Timers.Timer

End Class
