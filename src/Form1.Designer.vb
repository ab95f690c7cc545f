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
