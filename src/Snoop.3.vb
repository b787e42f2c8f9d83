' Gathers drive, mail store, event log, file version, install version and Internet proxy and cache
' details for the local machine or the one named by RemotePC, and writes them into tables of ds
' with each row stamped with ID. Each Get method reads one source: WMI through the shared wmi
' object after setting its RelativePath, registry keys under reg_hku for each entry of
' ProfileList, the event logs, or files reached through ConvUNC. Text is cut to the target
' column's MaxLength before rows are added. On failure a method adds a row holding "Error: " plus
' the exception message and passes the exception to ErrorLog. GetEventLogs looks up the rows
' GetEventLogSettings added, so the oldest entry date is filled only when settings are gathered
' first.
Partial Public Class Snoop
    Implements IDisposable

#Region " Field Members "

#End Region

    '------------------------------------------------------------------------------
    '   Drive Information
    '------------------------------------------------------------------------------
    Public Sub GetDrives()
        ' Declared outside the Try so the Catch block can build its error row with the same
        ' variable.
        Dim dr As SOSOSDataSet.DrivesRow

        ' The totals on the first SOS row are zeroed on each call, so a second call recounts
        ' rather than adding to the last run. If an exception stops the loop, the totals and rows
        ' gathered so far stay in place beside the error row.
        Try
            'initialize counters
            ds.SOS(0).Disk_Size = 0
            ds.SOS(0).Disk_Free = 0
            ds.SOS(0).Disk_Count = 0

            'Retrieve drive information
            wmi.Path.RelativePath = "Win32_LogicalDisk"
            ' RelativePath on the shared wmi object decides which class GetInstances returns, so
            ' it must be set before each enumeration; GetEventLogSettings sets it to its own class
            ' the same way.
            For Each di As System.Management.ManagementObject In wmi.GetInstances
                'Check for no read from an unmounted drive like a network drive
                If Convert.ToInt32(di("drivetype")) <> 4 Then

                    'Store Drive instance
                    dr = ds.Drives.NewDrivesRow
                    dr.ID_Drive = ID
                    ' Text copied into a row goes through Left with the column's MaxLength, so an
                    ' over-long value is cut rather than rejected; the same pattern recurs in
                    ' every method below.
                    dr.Drive = Microsoft.VisualBasic.Left(di("DeviceID").ToString, ds.Drives.DriveColumn.MaxLength)
                    ' Bytes become whole megabytes by dividing by 1048576 (1024 × 1024) and
                    ' rounding through CType, so 1,073,741,824 bytes gives 1024. A missing size,
                    ' or one whose text has 20 or more characters, is stored as 0.
                    If Not IsNothing(di("Size")) AndAlso di("size").ToString.Length < 20 Then dr.Drive_Size = CType(Convert.ToDouble(di("Size")) / 1048576, Integer) Else dr.Drive_Size = 0
                    ' Free space uses the same megabyte conversion but has no length check.
                    If Not IsNothing(di("FreeSpace")) Then dr.Drive_FreeSpace = CType(Convert.ToDouble(di("FreeSpace")) / 1048576, Integer) Else dr.Drive_FreeSpace = 0
                    ' Choose is 1-based, hence the + 1: type 3 picks "Local" and type 5 picks
                    ' "CDROM". Type 4 would pick "Network", but the filter above skips those
                    ' drives, so that label is never stored here.
                    dr.Drive_Type = Choose(Convert.ToInt32(di("DriveType")) + 1, "Unknown", "NoRoot", "Removable", "Local", "Network", "CDROM", "RAM").ToString
                    If Not IsNothing(di("FileSystem")) Then dr.Drive_FileSystem = Microsoft.VisualBasic.Left(di("FileSystem").ToString, ds.Drives.Drive_FileSystemColumn.MaxLength)
                    ' Media type maps the same 1-based way, so a value of 12 picks the thirteenth
                    ' entry, "Fixed".
                    If Not IsNothing(di("MediaType")) Then dr.Drive_MediaType = Choose(Convert.ToInt32(di("mediatype")) + 1, "Unknown", "5.25 1.2m", "3.5 1.44m", "3.5 2.88m", "3.5 20.8m", "3.5 720k", "5.25 360k", "5.25 320k", "5.25 320k", "5.25 180k", "5.25 160k", "Other", "Fixed", "LS120", "3.5 640k", "5.25 640k", "5.25 720k", "3.5 1.2m", "3.5 1.23m", "5.25 1.23m", "3.25 128m", "3.25 230m", "8 256k").ToString
                    If Not IsNothing(di("VolumeName")) Then dr.Drive_VolumeName = Microsoft.VisualBasic.Left(di("VolumeName").ToString, ds.Drives.Drive_VolumeNameColumn.MaxLength)

                    'count active hard drives
                    If Convert.ToInt32(di("drivetype")) = 3 Then
                        ' Only type 3 drives feed the totals, in the same megabyte units as the
                        ' row, so removable and CD drives are listed but not counted.
                        ds.SOS(0).Disk_Size += dr.Drive_Size
                        ds.SOS(0).Disk_Free += dr.Drive_FreeSpace
                        ds.SOS(0).Disk_Count += 1
                    End If

                    'see if there is a CD drive
                    If Convert.ToInt32(di("drivetype")) = 5 Then
                        ' Nothing in this method sets CDROM back to False, so once a CD drive is
                        ' seen it stays True.
                        ds.SOS(0).CDROM = True
                    End If

                    'Add Drive instance to storage object
                    ds.Drives.AddDrivesRow(dr)
                End If
            Next
        Catch ex As Exception
            'Store Drive instance
            dr = ds.Drives.NewDrivesRow
            ' With no drive values available, the message goes into the Drive column and the size
            ' and type columns are left unset.
            dr.ID_Drive = ID
            dr.Drive = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.Drives.DriveColumn.MaxLength)
            ds.Drives.AddDrivesRow(dr)

            'Log the error
            ErrorLog(ex, MachineName, "Drives", ErrLogLevel.Errors)
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '   Email Info
    '------------------------------------------------------------------------------
    Public Sub GetEmail()
        ' With an empty ProfileList nothing is recorded, not even an error row.
        If ProfileList.Count > 0 Then
            Dim em As SOSOSDataSet.EmailRow
            Dim key As String
            Dim key2 As String
            Dim profile As Microsoft.Win32.RegistryKey
            Dim profilekey As String
            Dim Path As String
            Dim cached As Boolean
            Dim x() As Byte
            Dim idx As Integer
            ' i numbers rows across all profiles and accounts in one call, so Email_ID does not
            ' restart for each profile.
            Dim i As Integer = 0
            Dim fi As System.IO.FileInfo
            Dim regkey As Microsoft.Win32.RegistryKey
            Dim subregkey As Microsoft.Win32.RegistryKey
            ' Starts empty so the Catch block can tell whether the failure came before any profile
            ' was reached.
            Dim profilename As String = ""

            Try
                For Each key In ProfileList.Keys
                    ' Must run before the next line. The profile name comes from the last path
                    ' segment of the dictionary key, and key is then overwritten with the
                    ' dictionary value, leading asterisks removed, for use as a registry path.
                    profilename = Microsoft.VisualBasic.Left(System.IO.Path.GetFileName(key), ds.Email.ID_ProfileColumn.MaxLength)
                    key = ProfileList(key).TrimStart(CType("*", Char))

                    'get the Outlook profile key
                    profile = reg_hku.OpenSubKey(key + "\Software\Microsoft\Windows NT\CurrentVersion\Windows Messaging Subsystem\Profiles", False)

                    'see if the profile key exists
                    If Not IsNothing(profile) Then
                        'find the first Outlook profile
                        For Each profilekey In profile.GetSubKeyNames
                            'open the profile key
                            regkey = profile.OpenSubKey(profilekey, False)
                            'find each email account key
                            For Each key2 In regkey.GetSubKeyNames
                                'open the email account key
                                subregkey = regkey.OpenSubKey(key2, False)
                                ' Reset for each account so a previous account's flag never
                                ' carries over. It becomes True only when the binary value exists
                                ' and its first byte is &H84, and both rows one account may yield
                                ' share it.
                                cached = False
                                x = CType(subregkey.GetValue("00036601"), Byte())
                                If Not IsNothing(x) Then If x(0) = &H84 Then cached = True
                                ' The default of "" makes a missing value skip this row instead of
                                ' failing.
                                Path = subregkey.GetValue("001e6700", "").ToString
                                If Path <> "" Then
                                    ' Store size is in kilobytes, rounded by CType with halves
                                    ' going to even (2,560 bytes gives 2.5, then 2). It stays 0
                                    ' when the file is not found at the ConvUNC path.
                                    idx = 0
                                    If System.IO.File.Exists(ConvUNC(RemotePC, Path)) Then
                                        fi = New System.IO.FileInfo(ConvUNC(RemotePC, Path))
                                        idx = CType(fi.Length / 1024, Integer)
                                    End If
                                    em = ds.Email.NewEmailRow
                                    em.ID_Email = ID
                                    em.ID_Profile = profilename
                                    em.Email_ProfileName = Microsoft.VisualBasic.Left(profilekey, ds.Email.Email_ProfileNameColumn.MaxLength)
                                    em.Email_ID = i
                                    em.Email_CachedMode = cached
                                    em.Email_PST_Path = Microsoft.VisualBasic.Left(Path, ds.Email.Email_PST_PathColumn.MaxLength)
                                    em.Email_PST_Size = idx
                                    ds.Email.AddEmailRow(em)
                                    i += 1
                                End If
                                ' The binary value is read independently of the string one, so an
                                ' account holding both yields two rows with consecutive Email_ID
                                ' values.
                                x = CType(subregkey.GetValue("001f6700"), Byte())
                                If Not IsNothing(x) Then
                                    ' The bytes are decoded as UTF-16 with a count of UBound(x) -
                                    ' 1, which is the length minus two, so the last two bytes are
                                    ' dropped; 10 bytes decode their first 8 into 4 characters.
                                    Path = System.Text.Encoding.Unicode.GetString(x, 0, UBound(x) - 1)
                                    idx = 0
                                    If System.IO.File.Exists(ConvUNC(RemotePC, Path)) Then
                                        fi = New System.IO.FileInfo(ConvUNC(RemotePC, Path))
                                        idx = CType(fi.Length / 1024, Integer)
                                    End If
                                    em = ds.Email.NewEmailRow
                                    em.ID_Email = ID
                                    em.ID_Profile = profilename
                                    em.Email_ProfileName = Microsoft.VisualBasic.Left(profilekey, ds.Email.Email_ProfileNameColumn.MaxLength)
                                    em.Email_ID = i
                                    em.Email_CachedMode = cached
                                    em.Email_PST_Path = Microsoft.VisualBasic.Left(Path, ds.Email.Email_PST_PathColumn.MaxLength)
                                    em.Email_PST_Size = idx
                                    ds.Email.AddEmailRow(em)
                                    i += 1
                                End If
                                'close email account
                                subregkey.Close()

                            Next
                            'close profile subkey
                            regkey.Close()
                        Next
                        'close profile key
                        profile.Close()
                    End If
                Next
            Catch ex As Exception
                'store error information
                em = ds.Email.NewEmailRow
                em.ID_Email = ID
                ' If the failure came before any profile name was set, the first Profiles row
                ' supplies one, so this path needs that table to hold a row. Because the Catch
                ' sits outside the loop, one failure ends the scan for all remaining profiles.
                If profilename = "" Then profilename = ds.Profiles(0).Profile
                em.ID_Profile = profilename
                ' -1 sets the error row apart from the 0-based ids that real rows receive from i.
                em.Email_ID = -1
                em.Email_CachedMode = False
                em.Email_ProfileName = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.Email.Email_ProfileNameColumn.MaxLength)
                ds.Email.AddEmailRow(em)

                'Log the error
                ErrorLog(ex, MachineName, "Email", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    '------------------------------------------------------------------------------
    '   Event Log Settings
    '------------------------------------------------------------------------------
    Public Sub GetEventLogSettings()

        ' When IsWin32 is False the method adds no rows at all.
        If IsWin32 Then
            Dim el As SOSOSDataSet.EventLogSettingsRow
            Dim Retension As Long

            Try
                'get event log settings
                wmi.Path.RelativePath = "Win32_NTEventlogFile"
                For Each wmi_el As System.Management.ManagementObject In wmi.GetInstances
                    el = ds.EventLogSettings.NewEventLogSettingsRow
                    el.ID_EventSettings = ID
                    el.EventSettings_Logfile = Microsoft.VisualBasic.Left(wmi_el("LogfileName").ToString, ds.EventLogSettings.EventSettings_LogfileColumn.MaxLength)
                    ' Byte counts become kilobytes with CType rounding, so 1,048,576 bytes gives
                    ' 1024. The current size is read as Int64 but stored as an Integer after
                    ' dividing.
                    el.EventSettings_CurrentSize = CType(Convert.ToInt64(wmi_el("FileSize")) / 1024, Integer)
                    el.EventSettings_MaxSize = CType(Convert.ToInt32(wmi_el("MaxFileSize")) / 1024, Integer)
                    ' When WMI returns no record count, the column is left unset.
                    If Not IsNothing(wmi_el("NumberOfRecords")) Then el.EventSettings_NumEntries = Convert.ToInt32(wmi_el("NumberOfRecords"))
                    Retension = Convert.ToInt64(wmi_el("OverwriteOutDated"))
                    ' Any retention outside 0 to 365 is stored as -1, so a value of 1000 becomes
                    ' -1.
                    If Retension < 0 Or Retension > 365 Then Retension = -1
                    el.EventSettings_Retension = Retension

                    ' GetEventLogs later finds this row by the pair of ID and log file name to
                    ' record the oldest entry date.
                    ds.EventLogSettings.AddEventLogSettingsRow(el)
                Next

            Catch ex As Exception
                ' Rows added before the failure stay, and the error row carries the message in the
                ' log file column.
                el = ds.EventLogSettings.NewEventLogSettingsRow
                el.ID_EventSettings = ID
                el.EventSettings_Logfile = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.EventLogSettings.EventSettings_LogfileColumn.MaxLength)
                ds.EventLogSettings.AddEventLogSettingsRow(el)

                'Log the error
                ErrorLog(ex, MachineName, "EventLogSettings", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    '------------------------------------------------------------------------------
    '   Event Query
    '------------------------------------------------------------------------------
    Public Sub GetEventLogs()

        ' When IsWin32 is False the method adds no rows at all.
        If IsWin32 Then
            Dim el As SOSOSDataSet.EventLogsRow
            Dim count As Integer
            Dim eventCount As Integer
            Dim Logs() As EventLogEntry
            Dim Log As EventLogEntry
            Dim elsr As SOSOSDataSet.EventLogSettingsRow
            Dim cutoffSize As Integer
            Dim read As Integer
            Dim Message As String
            Dim eventdatecutoff As System.DateTime
            Dim eventlogs() As EventLog
            Dim evLog As EventLog
            Dim thisError As Integer
            Dim Retries As Integer
            Dim EventID As Integer

            ReDim Logs(0)

            ' EventID starts at -1 and drops by one after each per-log error row, so error rows
            ' get -1, -2 and so on, apart from the 0-based ids of real entries.
            Try
                'Get Event Log Info
                EventID = -1

                read = Convert.ToInt32(My.Settings.EventsByDay)
                ' Zero or less, or no fewer than the entries copied, means every entry is read.
                cutoffSize = Convert.ToInt32(My.Settings.EventsByLine)

                ' read is a number of days: with 7 the cutoff becomes now minus seven days, and
                ' with 0 or less it stays at MinValue and no date limit applies.
                eventdatecutoff = System.DateTime.MinValue
                If read > 0 Then eventdatecutoff = DateAdd(DateInterval.Day, -read, Now)

                'Get the set events by entries cutoff
                If RemotePC = "" Then eventlogs = EventLog.GetEventLogs Else eventlogs = EventLog.GetEventLogs(RemotePC)

                ' Each log has its own Try, so an unreadable log adds an error row and the loop
                ' moves on. The outer Catch handles a failure to get the list of logs itself.
                For Each evLog In eventlogs

                    Try
                        'Get count of current events
                        If evLog.Entries.Count > 0 Then
                            ' The copy is tried up to five times. An InvalidOperationException is
                            ' swallowed while Retries is below 4 and rethrown on the fifth
                            ' failure, landing in the per-log Catch.
                            Retries = 0
                            Do
                                Try
                                    ' ReDim takes an upper bound, so the array holds Count + 11
                                    ' slots. Slots past the copied entries stay Nothing, and
                                    ' Array.IndexOf(Logs, Nothing) therefore gives the number of
                                    ' entries copied.
                                    ReDim Logs(evLog.Entries.Count + 10)
                                    Array.Clear(Logs, 0, Logs.Length)
                                    evLog.Entries.CopyTo(Logs, 0)
                                    Exit Do
                                Catch ex As InvalidOperationException
                                    If Retries = 4 Then Throw
                                End Try
                                Retries += 1
                            Loop While Retries <= 4

                            'Set cutoff by events to view
                            If cutoffSize > 0 And cutoffSize < Array.IndexOf(Logs, Nothing) Then count = Array.IndexOf(Logs, Nothing) - cutoffSize Else count = 0

                            'set oldest entry  - it can be an arbitrary place not necessarily at the end
                            elsr = ds.EventLogSettings.FindByID_EventSettingsEventSettings_Logfile(ID, evLog.Log)
                            ' Logs(0), the first copied entry, supplies the oldest date. The
                            ' lookup finds a row only if GetEventLogSettings already added one for
                            ' this ID and log name; otherwise this step is skipped.
                            If Not IsNothing(elsr) And Not IsNothing(Logs(0)) Then elsr.EventSettings_OldestEntry = Logs(0).TimeGenerated

                            'resort events by date
                            eventCount = 0
                            ' Walking from the top index down visits the last copied entries
                            ' first, and the empty trailing slots are passed over by the Nothing
                            ' check. eventCount numbers the stored rows from 0 within each log.
                            For i As Integer = Logs.Length - 1 To count Step -1
                                Log = Logs(i)
                                'get info from eventlog
                                If Not IsNothing(Log) Then

                                    ' Exit For ends the walk at the first entry older than the
                                    ' cutoff, so entries further down are not read even if they
                                    ' are newer.
                                    If read > 0 And Log.TimeGenerated < eventdatecutoff Then Exit For

                                    el = ds.EventLogs.NewEventLogsRow
                                    el.ID_Event = ID
                                    el.Event_ID = eventCount
                                    el.Event_Logfile = Microsoft.VisualBasic.Left(evLog.Log, ds.EventLogs.Event_LogfileColumn.MaxLength)
                                    el.Event_Type = Microsoft.VisualBasic.Left(CType(Log.EntryType, EventLogEntryType).ToString, ds.EventLogs.Event_TypeColumn.MaxLength)
                                    el.Event_Date = Log.TimeGenerated
                                    el.Event_Source = Microsoft.VisualBasic.Left(Log.Source, ds.EventLogs.Event_SourceColumn.MaxLength)
                                    ' Only the low 16 bits of InstanceId are kept, so an
                                    ' InstanceId of hex 80001234 gives hex 1234, or 4660.
                                    thisError = CType((Log.InstanceId And &HFFFFL), Integer)
                                    el.Event_Code = thisError

                                    ' When UserName is Nothing, the user column is left unset.
                                    If Not IsNothing(Log.UserName) Then el.Event_User = Microsoft.VisualBasic.Left(Log.UserName, ds.EventLogs.Event_UserColumn.MaxLength)

                                    'this is a kludge since .Message may fail on some Event Logs
                                    If Not IsNothing(Log.Message) Then
                                        ' CR LF pairs are replaced before lone CR and LF, so each
                                        ' line break becomes one space. The double-space pass runs
                                        ' once: "a", CR LF, CR LF, "b" becomes "a  b" and then "a
                                        ' b", but three spaces in a row end as two.
                                        Message = Log.Message
                                        Message = Message.Replace(vbTab, " ")
                                        Message = Message.Replace(vbCrLf, " ")
                                        Message = Message.Replace(vbCr, " ")
                                        Message = Message.Replace(vbLf, " ")
                                        Message = Message.Replace("  ", " ")
                                        el.Event_Message = Microsoft.VisualBasic.Left(Message.Trim, ds.EventLogs.Event_MessageColumn.MaxLength)
                                    End If

                                    ds.EventLogs.AddEventLogsRow(el)
                                    'increment the counter
                                    eventCount += 1
                                End If
                            Next
                        End If

                    Catch ex As Exception
                        ' The error row takes the current negative EventID and, when readable, the
                        ' log's name; the message goes into the source column.
                        el = ds.EventLogs.NewEventLogsRow
                        el.ID_Event = ID
                        el.Event_ID = EventID
                        If Not IsNothing(evLog) AndAlso evLog.Log <> "" Then
                            el.Event_Logfile = Microsoft.VisualBasic.Left(evLog.Log, ds.EventLogs.Event_LogfileColumn.MaxLength)
                        Else
                            el.Event_Logfile = "Unknown"
                        End If

                        el.Event_Source = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.EventLogs.Event_SourceColumn.MaxLength)
                        ds.EventLogs.AddEventLogsRow(el)
                        ' Security exceptions still get an error row but are not passed to
                        ' ErrorLog. The check compares the exact type, so subclasses of
                        ' SecurityException are still logged.
                        EventID -= 1

                        'Log the error
                        If ex.GetType IsNot GetType(System.Security.SecurityException) Then ErrorLog(ex, MachineName, "EventLogs", ErrLogLevel.Errors)
                    End Try
                Next

            Catch ex As Exception
                ' The log name is unknown at this level, so "Unknown" is stored; rows already
                ' added for earlier logs stay.
                el = ds.EventLogs.NewEventLogsRow
                el.ID_Event = ID
                el.Event_ID = EventID
                el.Event_Logfile = "Unknown"
                el.Event_Source = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.EventLogs.Event_SourceColumn.MaxLength)
                ds.EventLogs.AddEventLogsRow(el)

                'Log the error
                ErrorLog(ex, MachineName, "EventLogs", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    '------------------------------------------------------------------------------
    '   Collect file information
    '------------------------------------------------------------------------------
    Public Sub GetFileInfo()

        ' All paths share one Try, so the first failure adds one error row and the remaining paths
        ' are not examined.
        Dim fi As SOSOSDataSet.FileInfoRow
        Dim fioFI As System.IO.FileInfo
        Dim uncpath As String
        Dim version As String
        Dim path As String
        Dim fvi As System.Diagnostics.FileVersionInfo

        Try
            For Each path In My.Settings.FileInfoList
                If path <> "" Then

                    ' Paths are re-rooted on SystemDrive. With a SystemDrive of "D:",
                    ' "C:\App\x.dll" becomes "D:\App\x.dll", and a path without "C:", such as
                    ' "\App\x.dll", simply gets SystemDrive prepended.
                    If path.ToUpper.StartsWith("C:") And path.Length > 2 Then path = SystemDrive + path.Substring(2) Else path = SystemDrive + path
                    uncpath = ConvUNC(RemotePC, path)
                    ' Files that do not exist are skipped with no row. The stored path is the
                    ' re-rooted form above, not the ConvUNC one.
                    If System.IO.File.Exists(uncpath) Then
                        'Retrieve version information
                        fvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(uncpath)
                        If fvi.FileVersion <> "" Then version = fvi.FileVersion.Replace(",", ".") Else version = CStr(fvi.FileMajorPart) + "." + CStr(fvi.FileMinorPart) + "." + CStr(fvi.FileBuildPart)

                        'Retrieve FileInfo
                        fioFI = New System.IO.FileInfo(uncpath)
                        fi = ds.FileInfo.NewFileInfoRow
                        fi.ID_FileInfo = ID
                        fi.FileInfo_Path = Microsoft.VisualBasic.Left(path, ds.FileInfo.FileInfo_PathColumn.MaxLength)
                        fi.FileInfo_Version = Microsoft.VisualBasic.Left(version, ds.FileInfo.FileInfo_VersionColumn.MaxLength)
                        ' Length is a Long, so a file of 2 GiB or more overflows in CType and the
                        ' exception ends the loop through the Catch.
                        fi.FileInfo_Size = CType(fioFI.Length, Integer)
                        fi.FileInfo_ModDate = fioFI.LastWriteTime
                        ds.FileInfo.AddFileInfoRow(fi)
                    End If
                End If
            Next
        Catch ex As Exception
            fi = ds.FileInfo.NewFileInfoRow
            fi.ID_FileInfo = ID
            fi.FileInfo_Path = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.FileInfo.FileInfo_PathColumn.MaxLength)
            ds.FileInfo.AddFileInfoRow(fi)

            'Log the error
            ErrorLog(ex, MachineName, "FileInfo", ErrLogLevel.Errors)
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '   Version Detective
    '------------------------------------------------------------------------------
    Public Sub GetInstallVer()
        ' This method overwrites fields on the first SOS row instead of adding rows, and its error
        ' path writes into Install_Rev as well.
        Try
            'get version file
            Dim MyFile As String = My.Settings.VersionFile
            Dim Reader As IO.StreamReader
            Dim Buf As String

            'does the version file exist
            If MyFile <> "" Then
                ' The version file is re-rooted on SystemDrive the same way as in GetFileInfo: a
                ' leading "C:" is dropped before SystemDrive is prepended.
                If MyFile.ToUpper.StartsWith("C:") And MyFile.Length > 2 Then MyFile = MyFile.Substring(2)
                MyFile = ConvUNC(RemotePC, SystemDrive + MyFile)

                If System.IO.File.Exists(MyFile) Then
                    'access the version file
                    Reader = System.IO.File.OpenText(MyFile)
                    'read the version file contents
                    While Reader.Peek > -1
                        Buf = Reader.ReadLine
                        ' Each line that is non-empty and does not start with a space or tab
                        ' overwrites Install_Rev, so the last such line wins. A line of "V2.1", a
                        ' tab, then "build" is stored as "v2.1 - build".
                        If Buf <> "" And Not Buf.StartsWith(" ") And Not Buf.StartsWith(ControlChars.Tab) Then
                            If Buf.StartsWith("V") Then Buf = "v" + Buf.Substring(1)
                            ds.SOS(0).Install_Rev = Microsoft.VisualBasic.Left(Replace(Buf, ControlChars.Tab, " - "), ds.SOS.Install_RevColumn.MaxLength)
                        End If
                    End While
                    'close the file
                    Reader.Close()
                End If
            End If
            'get date of windows folder
            If System.IO.Directory.Exists(ConvUNC(RemotePC, SystemRoot)) Then
                ' Install_Date is set only when the folder is reachable. In the 1980 comparison
                ' the day and month are both 1, so their order under culture does not change the
                ' result.
                ds.SOS(0).Install_Date = System.IO.File.GetCreationTime(ConvUNC(RemotePC, SystemRoot))
                'Check for network installs
                'If the install date is earlier than 1980, then get the last modified date
                If ds.SOS(0).Install_Date < Date.Parse("01/01/1980", culture) Then
                    ds.SOS(0).Install_Date = System.IO.File.GetLastWriteTime(ConvUNC(RemotePC, SystemRoot))
                End If
            End If
        Catch ex As Exception
            ' Any field already set above keeps its value, while Install_Rev is replaced with the
            ' message.
            ds.SOS(0).Install_Rev = Microsoft.VisualBasic.Left("Error:" + ex.Message, ds.SOS.Install_RevColumn.MaxLength)

            'Log the error
            ErrorLog(ex, MachineName, "InstallVer", ErrLogLevel.Errors)
        End Try
    End Sub

    '------------------------------------------------------------------------------
    '   Internet
    '------------------------------------------------------------------------------
    Public Sub GetInternet()

        ' With an empty ProfileList nothing is recorded, not even an error row.
        If ProfileList.Count > 0 Then
            Dim ied As SOSOSDataSet.InternetRow
            Dim success As Boolean
            Dim SubKey As Microsoft.Win32.RegistryKey
            Dim key As String
            Dim keypath As String
            Dim proxyoverride As String
            Dim profilename As String = ""

            Try
                For Each key In ProfileList.Keys
                    profilename = Microsoft.VisualBasic.Left(System.IO.Path.GetFileName(key), ds.Internet.ID_ProfileColumn.MaxLength)
                    ' As in GetEmail, the profile name comes from the key's last path segment and
                    ' keypath from the value with leading asterisks removed.
                    keypath = ProfileList(key).TrimStart(CType("*", Char))

                    'Store Category Instance
                    ied = ds.Internet.NewInternetRow
                    ied.ID_Internet = ID
                    ied.ID_Profile = profilename
                    ' success records whether either registry key opened; a profile where neither
                    ' opens gets no row at all.
                    success = False

                    'retrieve Cache settings
                    SubKey = reg_hku.OpenSubKey(keypath + "\Software\Microsoft\Windows\CurrentVersion\Internet Settings\5.0\Cache\Content", False)
                    If Not IsNothing(SubKey) Then
                        ' The default "0" covers a missing CacheLimit before CType turns the value
                        ' into an Integer.
                        ied.Internet_CacheSize = CType(SubKey.GetValue("CacheLimit", "0"), Integer)
                        success = True
                        SubKey.Close()
                    End If

                    'set default values
                    ied.Internet_ProxyEnabled = False
                    ' These defaults keep both flags False in rows where the proxy key cannot be
                    ' opened.
                    ied.Internet_ProxyBypassLocal = False

                    'retrieve proxy settings
                    SubKey = reg_hku.OpenSubKey(keypath + "\Software\Microsoft\Windows\CurrentVersion\Internet Settings", False)
                    If Not IsNothing(SubKey) Then
                        ' Any non-zero ProxyEnable converts to True.
                        ied.Internet_ProxyEnabled = CType(SubKey.GetValue("ProxyEnable", 0), Boolean)
                        ied.Internet_ProxyServers = Microsoft.VisualBasic.Left(SubKey.GetValue("ProxyServer", "").ToString, ds.Internet.Internet_ProxyServersColumn.MaxLength)
                        proxyoverride = SubKey.GetValue("ProxyOverride", "").ToString
                        ' "<local>" is removed and only leading and trailing semicolons are
                        ' trimmed. "*.corp;<local>" gives "*.corp" with bypass-local True, while
                        ' "a;<local>;b" keeps "a;;b".
                        ied.Internet_ProxyExceptions = Microsoft.VisualBasic.Left(proxyoverride.Replace("<local>", "").Trim(CType(";", Char)), ds.Internet.Internet_ProxyExceptionsColumn.MaxLength)
                        ied.Internet_ProxyBypassLocal = proxyoverride.IndexOf("<local>") >= 0
                        success = True
                        SubKey.Close()
                    End If

                    'store values in dataset
                    If success Then ds.Internet.AddInternetRow(ied)
                Next
            Catch ex As Exception
                'Store Category Instance
                ied = ds.Internet.NewInternetRow
                ied.ID_Internet = ID
                ' Same fallback as in GetEmail: with no profile reached yet, the first Profiles
                ' row names the error row.
                If profilename = "" Then profilename = ds.Profiles(0).Profile
                ied.ID_Profile = profilename

                ied.Internet_ProxyEnabled = False
                ied.Internet_ProxyBypassLocal = False
                ' The message is stored in the proxy servers column, with both proxy flags forced
                ' to False.
                ied.Internet_ProxyServers = Microsoft.VisualBasic.Left("Error: " + ex.Message, ds.Internet.Internet_ProxyServersColumn.MaxLength)
                ds.Internet.AddInternetRow(ied)

                'Log the error
                ErrorLog(ex, MachineName, "Internet", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

End Class
