''' <summary>
''' Takes an inventory of the computer named in tbComputer, or of this one when the box is blank,
''' and shows it as text. Each run fills a fresh dataset through one Snoop, which calls the
''' collectors that My.Settings switches on in the order their dependencies need. Only a run that
''' finishes replaces ds. ShowReport draws ds as the summary lines and, with Details ticked, one
''' line for each row of every other filled table. The Details box and the Wallpaper menu reuse ds
''' without taking a new inventory.
''' </summary>
Public Class fmMain
    ' The last result, drawn by Tools -> Wallpaper.
    Private ds As SOSOSDataSet

    Private Sub fmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The font is parsed from its stored text in the invariant culture, so the setting reads
        ' the same under any user locale.
        tbReport.Font = CType(New FontConverter().ConvertFromInvariantString(My.Settings.DefaultFont), Font)
        cbDetails.Checked = My.Settings.DefaultDoDetails
        ' A failed permission test only leaves a warning in the report box; Snoop still runs, and
        ' the first successful run overwrites this text.
        If Not New TestPerm().DoTestPerm() Then
            tbReport.Text = "The rights to read files and the registry are missing; the inventory will be incomplete."
        End If
    End Sub

    Private Sub btSnoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSnoop.Click
        Dim PC_Name As String = tbComputer.Text.Trim
        ' Each run gets a new dataset, and ds takes it only at the end of the Try, so a run that
        ' throws leaves the previous report and the Wallpaper data as they were.
        Dim newds As New SOSOSDataSet
        ' Starts as Nothing so that Finally disposes only a Snoop whose constructor returned.
        Dim sn As Snoop = Nothing

        Me.Cursor = Cursors.WaitCursor
        Try
            sn = New Snoop(PC_Name, newds)
            ' The order meets what the methods rely on: Devices before Disks, Accounts before PC,
            ' PC and Admins before Profiles, Profiles before Desktop, Email, Internet, Mapped and
            ' Startup, EventLogSettings before EventLogs, SystemInfo before Motherboard,
            ' NetAdapter before NetConfig, Shares before Permissions, AutoUpdate before QFE,
            ' PC before UserLogin.
            With My.Settings
                If .DoAccounts Then sn.GetAccounts()
                If .DoAdmins Then sn.GetAdmins()
                If .DoPC Then sn.GetPC()
                If .DoProfiles Then sn.GetProfiles()
                If .DoAutoUpdate Then sn.GetAutoUpdate()
                If .DoQFE Then sn.GetQFE()
                If .DoBIOS Then sn.GetBIOS()
                If .DoComponents Then sn.GetComponents()
                If .DoCPU Then sn.GetCPU()
                If .DoDesktop Then sn.GetDesktop()
                If .DoDevices Then sn.GetDevices()
                If .DoDisks Then sn.GetDisks()
                If .DoDrives Then sn.GetDrives()
                If .DoEmail Then sn.GetEmail()
                If .DoEventLogSettings Then sn.GetEventLogSettings()
                If .DoEventLogs Then sn.GetEventLogs()
                If .DoFileInfo Then sn.GetFileInfo()
                ' GetInstallVer, GetSoftwareSummary and GetVirusSummary run whatever the settings
                ' say.
                sn.GetInstallVer()
                If .DoInternet Then sn.GetInternet()
                If .DoMapped Then sn.GetMapped()
                If .DoMemory Then sn.GetMemory()
                If .DoModem Then sn.GetModem()
                If .DoMonitor Then sn.GetMonitor()
                If .DoSystemInfo Then sn.GetSystemInfo()
                If .DoMotherboard Then sn.GetMotherboard()
                If .DoMouse Then sn.GetMouse()
                If .DoNetAdapter Then sn.GetNetAdapter()
                If .DoNetConfig Then sn.GetNetConfig()
                If .DoOS Then sn.GetOS()
                If .DoShares Then sn.GetShares()
                If .DoPermissions Then sn.GetPermissions()
                If .DoPorts Then sn.GetPorts()
                If .DoPrinters Then sn.GetPrinters()
                If .DoProcesses Then sn.GetProcesses()
                If .DoRegistry Then sn.GetRegistry()
                If .DoServices Then sn.GetServices()
                If .DoSoftware Then sn.GetSoftware()
                sn.GetSoftwareSummary()
                If .DoStartup Then sn.GetStartup()
                If .DoSystemDrivers Then sn.GetSystemDrivers()
                If .DoTasks Then sn.GetTasks()
                If .DoUserLogin Then sn.GetUserLogin()
                If .DoVideo Then sn.GetVideo()
                If .DoVirus Then sn.GetVirus()
                sn.GetVirusSummary()
            End With
            ds = newds
            ShowReport()
        Catch ex As Exception
            ErrorLog(ex, PC_Name, "Snoop", ErrLogLevel.Errors)
            tbReport.Text = "Can't take the inventory of " & IIf(PC_Name = "", "this computer", PC_Name).ToString & ":" & vbCrLf & ex.Message
        Finally
            ' Unmounts the hives Snoop mounted.
            If Not IsNothing(sn) Then sn.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The "Report" view: the summary row as "name: value" lines and, with Details ticked, every
    ''' other table that has rows, one line a row.
    ''' </summary>
    Private Sub ShowReport()
        Dim sb As New System.Text.StringBuilder
        Dim cols As New List(Of String)

        ' Before the first successful run there is nothing to draw, and the text already in
        ' tbReport, such as the permission warning, stays.
        If IsNothing(ds) Then Exit Sub
        For Each dr As DataRow In ds.SOS.Rows
            For Each dc As DataColumn In ds.SOS.Columns
                ' Every column of the summary row is printed, even empty ones; a null prints as
                ' the column name followed by a colon and nothing else.
                sb.Append(dc.ColumnName & ": " & dr(dc).ToString & vbCrLf)
            Next
        Next
        If cbDetails.Checked Then
            For Each dt As DataTable In ds.Tables
                ' SOS is skipped here because it is printed above, and tables with no rows get no
                ' heading.
                If dt IsNot ds.SOS AndAlso dt.Rows.Count > 0 Then
                    sb.Append(vbCrLf & dt.TableName & vbCrLf)
                    For Each dr As DataRow In dt.Rows
                        cols.Clear()
                        For Each dc As DataColumn In dt.Columns
                            ' Null columns are left out, so a task that never ran reads like
                            ' ID_Tasks: X; Task_ID: 0; Task_JobName: Backup; and so on, with no
                            ' Task_LastRun part.
                            If Not dr.IsNull(dc) Then cols.Add(dc.ColumnName & ": " & dr(dc).ToString)
                        Next
                        sb.Append(String.Join("; ", cols.ToArray) & vbCrLf)
                    Next
                End If
            Next
        End If
        tbReport.Text = sb.ToString
    End Sub

    Private Sub cbDetails_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDetails.CheckedChanged
        ' This stores the default that Load reads; the redraw uses the data of the last run and
        ' takes no new inventory.
        My.Settings.DefaultDoDetails = cbDetails.Checked
        ShowReport()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub WallpaperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallpaperToolStripMenuItem.Click
        Try
            Call New WallPaper().MakeWallPaper(ds)
        Catch ex As Exception
            ErrorLog(ex, tbComputer.Text.Trim, "WallPaper", ErrLogLevel.Errors)
            ' The error is appended, so the report stays on screen above it.
            tbReport.AppendText(vbCrLf & "Can't make the wallpaper: " & ex.Message & vbCrLf)
        End Try
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim f As New fmSettings
        f.ShowDialog(Me)
        ' A form shown with ShowDialog is only hidden when it closes, so it is disposed here.
        f.Dispose()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f As New fmAbout
        f.ShowDialog(Me)
        f.Dispose()
    End Sub
End Class
