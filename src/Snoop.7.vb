' Collects an inventory of one Windows machine into rows of the shared typed data set ds: shares,
' installed-program entries, hotfix names, two file versions, startup entries, system drivers,
' scheduled tasks and the logged-on account. Every row is keyed by the shared ID. Data comes
' through the shared WMI object wmi, the registry handles reg_hklm, reg_hkcr and reg_hku, and UNC
' paths that ConvUNC builds for RemotePC. Each method catches its own exceptions and writes the
' message into the table it fills, so one failed area does not stop the others. GetSoftwareSummary
' uses whatever the Components and Software tables hold when it is called, and it needs ds.SOS to
' already have a row.
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Data.OracleClient
Imports System.IO
Imports System.Globalization
Imports System.Management
Imports System.DirectoryServices
Imports IWshRuntimeLibrary
Imports SOSOS.Misc

Partial Public Class Snoop
    Implements IDisposable

#Region " Data "

#End Region

#Region " Methods "

#Region " Remote "

    ''' <summary>
    ''' Adds one Shares row for each WMI Win32_Share instance whose name does not end in "$", which
    ''' skips hidden shares.
    ''' </summary>
    Public Sub GetShares()
        Try
            ' wmi is shared by several methods, so each one points it at its own class before
            ' calling GetInstances.
            wmi.Path.RelativePath = "Win32_Share"
            For Each mo As ManagementObject In wmi.GetInstances()
                If mo("Name").ToString().EndsWith("$") = False Then
                    Dim r As SOSOSDataSet.SharesRow
                    r = ds.Shares.NewSharesRow
                    r.ID_Share = ID
                    ' Text values are cut to the column's MaxLength with Left so that the typed
                    ' row accepts them.
                    r.Share_Desc = Left(mo("Name").ToString(), ds.Shares.Share_DescColumn.MaxLength)
                    If IsNothing(mo("Path")) = False Then
                        r.Share_Path = Left(mo("Path").ToString(), ds.Shares.Share_PathColumn.MaxLength)
                    End If
                    If IsNothing(mo("Type")) = False Then
                        ' Only the low byte of the WMI share type is used, and Choose is 1-based.
                        ' For example, a Type of 2147483651 masks to 3, so Choose gets index 4 and
                        ' returns "IPC".
                        r.Share_Type = Choose((Convert.ToInt64(mo("Type")) And 255) + 1, "Disk", "Printer", "Device", "IPC").ToString
                    End If
                    ds.Shares.AddSharesRow(r)
                End If
            Next
        Catch ex As Exception
            ' On any failure, rows added so far stay in the table, and one extra row carries the
            ' error text in Share_Desc.
            Dim r As SOSOSDataSet.SharesRow
            r = ds.Shares.NewSharesRow
            r.ID_Share = ID
            r.Share_Desc = Left("Error: " + ex.Message, ds.Shares.Share_DescColumn.MaxLength)
            ds.Shares.AddSharesRow(r)
            ErrorLog(ex, MachineName, "Shares", ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Builds Software rows from the subkeys of the machine's Uninstall registry key. Subkeys
    ''' without a DisplayName are skipped.
    ''' </summary>
    Public Sub GetSoftware()
        Try
            Dim key As RegistryKey
            Dim subkey As RegistryKey
            Dim skname As String

            ' The key is opened read-only. If the key is missing, the method adds nothing and does
            ' not sort.
            key = reg_hklm.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", False)
            If IsNothing(key) = False Then
                For Each skname In key.GetSubKeyNames
                    subkey = key.OpenSubKey(skname, False)
                    If IsNothing(subkey.GetValue("DisplayName")) = False Then
                        Dim r As SOSOSDataSet.SoftwareRow
                        Dim pdatestr, pdatestr2 As String

                        r = ds.Software.NewSoftwareRow
                        r.ID_Software = ID
                        r.Software = Left(subkey.GetValue("DisplayName").ToString, ds.Software.SoftwareColumn.MaxLength)
                        ' VersionMajor.VersionMinor is only a fallback, because a DisplayVersion
                        ' found next overwrites it.
                        If IsNothing(subkey.GetValue("VersionMajor")) = False And IsNothing(subkey.GetValue("VersionMinor")) = False Then
                            r.Software_Version = Left(subkey.GetValue("VersionMajor").ToString + "." + subkey.GetValue("VersionMinor").ToString, ds.Software.Software_VersionColumn.MaxLength)
                        End If
                        If IsNothing(subkey.GetValue("DisplayVersion")) = False Then
                            r.Software_Version = Left(subkey.GetValue("DisplayVersion").ToString, ds.Software.Software_VersionColumn.MaxLength)
                        End If
                        If IsNothing(subkey.GetValue("Publisher")) = False Then
                            r.Software_Vendor = Left(subkey.GetValue("Publisher").ToString, ds.Software.Software_VendorColumn.MaxLength)
                        End If
                        If IsNothing(subkey.GetValue("InstallDate")) = False Then
                            pdatestr = subkey.GetValue("InstallDate").ToString
                            ' The install date is first tried as a date string in the configured
                            ' culture.
                            If Date.TryParse(pdatestr, culture, Globalization.DateTimeStyles.None, Nothing) Then
                                r.Software_InstallDate = DateTime.Parse(pdatestr, culture)
                            ElseIf pdatestr.Length = 8 Then
                                pdatestr2 = pdatestr.Substring(4, 2) + "/" + pdatestr.Substring(6, 2) + "/" + pdatestr.Substring(0, 4)
                                If Date.TryParse(pdatestr2, culture, Globalization.DateTimeStyles.None, Nothing) Then
                                    r.Software_InstallDate = DateTime.Parse(pdatestr2, culture)
                                End If
                            End If
                        End If
                        If IsNothing(subkey.GetValue("InstallSource")) = False Then
                            r.Software_InstallSrc = Left(subkey.GetValue("InstallSource").ToString, ds.Software.Software_InstallSrcColumn.MaxLength)
                        End If
                        ' Software plus ID acts as the table key, so a second Uninstall entry with
                        ' the same display name is dropped instead of raising a constraint error.
                        If IsNothing(ds.Software.FindByID_SoftwareSoftware(r.ID_Software, r.Software)) Then
                            ds.Software.AddSoftwareRow(r)
                        End If
                    End If
                    ' Every opened subkey is closed inside the loop, whether or not it produced a
                    ' row.
                    subkey.Close()
                Next
                key.Close()
                ' Rows are reordered by name only after all subkeys are read.
                DataTableSort(ds.Tables("Software"), "Software")
            End If
        Catch ex As Exception
            Dim r As SOSOSDataSet.SoftwareRow
            r = ds.Software.NewSoftwareRow
            r.ID_Software = ID
            r.Software = Left("Error: " + ex.Message, ds.Software.SoftwareColumn.MaxLength)
            ds.Software.AddSoftwareRow(r)
            ErrorLog(ex, MachineName, "Software", ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Fills ds.SOS(0).MSOffice_Version and IE_Version from the file versions of executables named
    ''' in class registrations. It then derives QFE rows from the Components and Software tables.
    ''' </summary>
    Public Sub GetSoftwareSummary()
        Try
            Dim key As RegistryKey
            Dim s, ex, v, vu As String
            Dim idx As Integer

            s = ""
            ex = ""
            key = reg_hkcr.OpenSubKey("CLSID\{00020900-0000-0000-C000-000000000046}\DefaultIcon", False)
            If IsNothing(key) = False Then
                ' The DefaultIcon default value has the form "path,index", so only the text before
                ' the first comma is kept as the executable path.
                s = key.GetValue("").ToString
                ex = Left(s, InStr(s, ",") - 1)
                s = ConvUNC(RemotePC, ex)
                If File.Exists(s) Then
                    ds.SOS(0).MSOffice_Version = GetVersion(s)
                End If
                key.Close()
            End If

            ' s is still "" when the first class key was missing, so the length test skips the
            ' refinement in that case.
            If ds.SOS(0).IsMSOffice_VersionNull = False And s.Length > 2 Then
                Dim versions() As String
                Dim vuversions() As String

                versions = ds.SOS(0).MSOffice_Version.Split("."c)
                ' The refinement needs at least three dotted parts in the stored version.
                If UBound(versions) >= 2 Then
                    ' For major version 10 or higher, the version is rebuilt from the main file's
                    ' major and third part plus the third part of a second executable's version.
                    If CInt(versions(0)) >= 10 Then
                        v = ""
                        key = reg_hkcr.OpenSubKey("odcnewfile\DefaultIcon", False)
                        If IsNothing(key) = False Then
                            s = key.GetValue("").ToString
                            v = ConvUNC(RemotePC, Left(s, InStr(s, ",") - 1))
                            key.Close()
                        End If

                        If v <> "" AndAlso File.Exists(v) Then
                            vu = GetVersion(v)
                            If vu <> "" Then
                                vuversions = vu.Split("."c)
                                If UBound(vuversions) >= 2 Then
                                    ' For example, a main version "11.0.6568.0" and a second
                                    ' version "11.0.8173.0" give "11.6568.8173".
                                    ds.SOS(0).MSOffice_Version = versions(0) + "." + versions(2) + "." + vuversions(2)
                                End If
                            End If
                        End If
                    Else
                        ' Below version 10, the version is taken from a DLL beside the main file.
                        ' The DLL path is built by replacing "winword.exe" in the lowercased path
                        ' with "mso" plus the major number, so major 9 gives ...\mso9.dll. If
                        ' GetVersion returns "", the earlier value stays.
                        v = s.ToLower.Replace("winword.exe", "mso") + versions(0) + ".dll"
                        vu = GetVersion(v)
                        If vu <> "" Then
                            ds.SOS(0).MSOffice_Version = vu
                        End If
                    End If
                End If
            End If

            key = reg_hkcr.OpenSubKey("CLSID\{25336920-03F9-11CF-8FD0-00AA00686F13}\DefaultIcon", False)
            If IsNothing(key) = False Then
                s = key.GetValue("").ToString
                s = ConvUNC(RemotePC, Left(s, InStr(s, ",") - 1))
                If File.Exists(s) Then
                    s = GetVersion(s)
                    ' Anything after the first space in the version string is dropped. For
                    ' example, "6.0.1 extra" is stored as "6.0.1".
                    idx = InStr(s, " ")
                    If idx > 0 Then
                        ds.SOS(0).IE_Version = Left(s, idx - 1)
                    Else
                        ds.SOS(0).IE_Version = s
                    End If
                End If
                key.Close()
            End If

            ' Get Hotfixes from Components table
            For Each r As SOSOSDataSet.ComponentsRow In ds.Components
                s = r.Component_Name
                ' In Like patterns each # matches one digit, so these catch names holding KB, Q or
                ' S followed by six digits. Here the whole component name becomes the QFE value.
                If s Like "*KB######*" Or s Like "*Q######*" Or s Like "*S######*" Then
                    Dim q As SOSOSDataSet.QFERow

                    q = ds.QFE.NewQFERow
                    q.ID_QFE = ID
                    q.QFE = Left(s, ds.QFE.QFEColumn.MaxLength)
                    q.QFE_Description = Left(r.Component, ds.QFE.QFE_DescriptionColumn.MaxLength)
                    q.QFE_Category = "HotFix"

                    ' QFE plus ID is the key, so a hotfix already recorded is not added twice.
                    If IsNothing(ds.QFE.FindByID_QFEQFE(q.ID_QFE, q.QFE)) Then
                        ds.QFE.AddQFERow(q)
                    End If
                End If
            Next

            ' Get Hotfixes from Software table
            Dim h As String
            For Each r As SOSOSDataSet.SoftwareRow In ds.Software
                s = r.Software
                h = ""
                ' Here only the matched hotfix number becomes the QFE value, and the full software
                ' name goes into the description.
                If s Like "*KB######*" Then h = Text.RegularExpressions.Regex.Match(s, "KB[0-9]{6}").Value
                ' Runs after the KB test, so a name matching both patterns keeps the Q number. Each
                ' takes the "KB" or "Q" that is followed by the six digits the Like pattern demands.
                If s Like "*Q######*" Then h = Text.RegularExpressions.Regex.Match(s, "Q[0-9]{6}").Value

                If h <> "" Then
                    Dim q As SOSOSDataSet.QFERow

                    q = ds.QFE.NewQFERow
                    q.ID_QFE = ID
                    q.QFE = h
                    q.QFE_Description = Left(s, ds.QFE.QFE_DescriptionColumn.MaxLength)
                    q.QFE_Category = "HotFix"

                    ' This also skips numbers that the Components pass above has already added.
                    If IsNothing(ds.QFE.FindByID_QFEQFE(q.ID_QFE, q.QFE)) Then
                        ds.QFE.AddQFERow(q)
                    End If
                End If
            Next

            ' The sort covers rows from both passes.
            DataTableSort(ds.QFE, "QFE")
        Catch ex As Exception
            ' Any failure in this method, including in the hotfix passes, is recorded in the
            ' MSOffice_Version column.
            ds.SOS(0).MSOffice_Version = Left("Error:" + ex.Message, ds.SOS.MSOffice_VersionColumn.MaxLength)
            ErrorLog(ex, MachineName, "SoftwareSummary", ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Lists startup entries for each profile in ProfileList. ProfileList maps a profile folder
    ''' path to its registry hive name. The method does nothing when the list is empty.
    ''' </summary>
    Public Sub GetStartup()
        If ProfileList.Count > 0 Then
            Dim profileId As String
            profileId = ""
            Try
                Dim hkcu As RegistryKey
                Dim userhkcu As String
                Dim key, n As String
                Dim sid As Integer
                Dim WshShell As IWshShell_Class
                Dim Shortcut As IWshShortcut_Class
                Dim sc As String
                Dim szFileName As String
                Dim fi As System.IO.FileInfo
                Dim pfsize As String

                WshShell = New IWshShell_ClassClass()
                For Each userpath As String In ProfileList.Keys
                    ' The profile's folder name, cut to the column length, identifies its rows.
                    profileId = Left(Path.GetFileName(userpath), ds.Startup.ID_ProfileColumn.MaxLength)

                    ' A leading "*" on the hive name is removed before the name is used as a
                    ' subkey of reg_hku.
                    userhkcu = ProfileList.Item(userpath).TrimStart("*"c)
                    ' Startup_ID restarts at 0 for each profile and goes up by one per added row,
                    ' so IDs are sequential within a profile across all its sources.
                    sid = 0

                    ' The default profile also gets the machine-wide entries.
                    If userhkcu = "Default User" Then
                        ' Read everything from HKLM Run
                        hkcu = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False)
                        If IsNothing(hkcu) = False Then
                            For Each n In hkcu.GetValueNames
                                key = n
                                ' An empty value name is the Run key's default value, and it is
                                ' skipped.
                                If key <> "" Then
                                    Dim r As SOSOSDataSet.StartupRow
                                    r = ds.Startup.NewStartupRow
                                    r.ID_Startup = ID
                                    r.ID_Profile = profileId
                                    r.Startup_ID = sid
                                    r.Startup_Location = "HKLM Run"
                                    r.Startup_Name = Left(key, ds.Startup.Startup_NameColumn.MaxLength)
                                    sc = hkcu.GetValue(key, "").ToString
                                    If sc <> "" Then
                                        r.Startup_Path = Left(sc, ds.Startup.Startup_PathColumn.MaxLength)
                                    End If
                                    ds.Startup.AddStartupRow(r)
                                    sid = sid + 1
                                End If
                            Next
                            hkcu.Close()
                        End If

                        ' Read everything from common startup folder
                        If Directory.Exists(ConvUNC(RemotePC, Path.GetDirectoryName(userpath) + "\All Users\Start Menu\Programs\Startup")) Then
                            For Each sc In Directory.GetFiles(ConvUNC(RemotePC, Path.GetDirectoryName(userpath) + "\All Users\Start Menu\Programs\Startup"))
                                szFileName = sc
                                ' The .ini and .lnk tests compare the case as written. Only the
                                ' .bat test lowercases the name first.
                                If szFileName.EndsWith(".ini") = False Then
                                    Dim r As SOSOSDataSet.StartupRow
                                    r = ds.Startup.NewStartupRow
                                    r.ID_Startup = ID
                                    r.ID_Profile = profileId
                                    r.Startup_ID = sid
                                    r.Startup_Location = "Common Startup"
                                    r.Startup_Name = Left(Path.GetFileNameWithoutExtension(szFileName), ds.Startup.Startup_NameColumn.MaxLength)
                                    If szFileName.EndsWith(".lnk") = False Then
                                        If szFileName.ToLower.EndsWith(".bat") Then
                                            fi = New FileInfo(szFileName)
                                            pfsize = Path.GetFileName(szFileName)
                                            ' For a batch file, the path column holds its name,
                                            ' size and last write time, for example "run.bat,
                                            ' Size=120, ModDate=" followed by the time.
                                            pfsize = pfsize & ", Size=" & fi.Length
                                            pfsize = pfsize & ", ModDate=" & fi.LastWriteTime
                                            r.Startup_Path = Left(pfsize, ds.Startup.Startup_PathColumn.MaxLength)
                                        Else
                                            r.Startup_Path = Left(Path.GetFileName(szFileName), ds.Startup.Startup_PathColumn.MaxLength)
                                        End If
                                    Else
                                        ' A shortcut is read through the WSH shell object created
                                        ' once before the loop, and its target path is stored.
                                        Shortcut = CType(WshShell.CreateShortcut(szFileName), IWshShortcut_Class)
                                        r.Startup_Path = Left(Shortcut.TargetPath, ds.Startup.Startup_PathColumn.MaxLength)
                                    End If
                                    ds.Startup.AddStartupRow(r)
                                    sid = sid + 1
                                End If
                            Next
                        End If
                    End If

                    ' Read everything from HKCU current user
                    hkcu = reg_hku.OpenSubKey(userhkcu + "\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False)
                    If IsNothing(hkcu) = False Then
                        For Each n In hkcu.GetValueNames
                            key = n
                            If key <> "" Then
                                Dim r As SOSOSDataSet.StartupRow
                                r = ds.Startup.NewStartupRow
                                r.ID_Startup = ID
                                r.ID_Profile = profileId
                                r.Startup_ID = sid
                                r.Startup_Location = "HKCU Run"
                                r.Startup_Name = Left(key, ds.Startup.Startup_NameColumn.MaxLength)
                                sc = hkcu.GetValue(key, "").ToString
                                If sc <> "" Then
                                    r.Startup_Path = Left(sc, ds.Startup.Startup_PathColumn.MaxLength)
                                End If
                                ds.Startup.AddStartupRow(r)
                                sid = sid + 1
                            End If
                        Next
                        hkcu.Close()
                    End If

                    ' Read everything from users startup folder
                    If Directory.Exists(ConvUNC(RemotePC, userpath + "\Start Menu\Programs\Startup")) Then
                        For Each sc In Directory.GetFiles(ConvUNC(RemotePC, userpath + "\Start Menu\Programs\Startup"))
                            szFileName = sc
                            If szFileName.EndsWith(".ini") = False Then
                                Dim r As SOSOSDataSet.StartupRow
                                r = ds.Startup.NewStartupRow
                                r.ID_Startup = ID
                                r.ID_Profile = profileId
                                r.Startup_ID = sid
                                r.Startup_Location = "Users Startup"
                                r.Startup_Name = Left(Path.GetFileNameWithoutExtension(szFileName), ds.Startup.Startup_NameColumn.MaxLength)
                                If szFileName.EndsWith(".lnk") = False Then
                                    If szFileName.ToLower.EndsWith(".bat") Then
                                        fi = New FileInfo(szFileName)
                                        pfsize = Path.GetFileName(szFileName)
                                        pfsize = pfsize & ", Size=" & fi.Length
                                        pfsize = pfsize & ", ModDate=" & fi.LastWriteTime
                                        r.Startup_Path = Left(pfsize, ds.Startup.Startup_PathColumn.MaxLength)
                                    Else
                                        r.Startup_Path = Left(Path.GetFileName(szFileName), ds.Startup.Startup_PathColumn.MaxLength)
                                    End If
                                Else
                                    Shortcut = CType(WshShell.CreateShortcut(szFileName), IWshShortcut_Class)
                                    r.Startup_Path = Left(Shortcut.TargetPath, ds.Startup.Startup_PathColumn.MaxLength)
                                End If
                                ds.Startup.AddStartupRow(r)
                                sid = sid + 1
                            End If
                        Next
                    End If
                Next
            Catch ex As Exception
                ' One failure ends the whole loop. Rows already added stay, and one error row with
                ' Startup_ID -1 is added for the profile being processed.
                Dim r As SOSOSDataSet.StartupRow
                r = ds.Startup.NewStartupRow
                r.ID_Startup = ID
                If profileId = "" Then
                    ' If the failure happened before any profile was reached, the first Profiles
                    ' row supplies the profile ID, so ds.Profiles needs at least one row here.
                    profileId = ds.Profiles.Item(0).Profile
                End If
                r.ID_Profile = profileId
                r.Startup_ID = -1
                r.Startup_Location = Left("Error: " + ex.Message, ds.Startup.Startup_LocationColumn.MaxLength)
                ds.Startup.AddStartupRow(r)
                ErrorLog(ex, MachineName, "Startup", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Lists kernel drivers from WMI Win32_SystemDriver, but only when IsWin32 is set.
    ''' </summary>
    Public Sub GetSystemDrivers()
        If IsWin32 Then
            Try
                wmi.Path.RelativePath = "Win32_SystemDriver"
                For Each mo As ManagementObject In wmi.GetInstances
                    Dim r As SOSOSDataSet.SystemDriversRow
                    r = ds.SystemDrivers.NewSystemDriversRow
                    r.ID_Driver = ID
                    r.Driver_Name = Left(mo("Name").ToString(), ds.SystemDrivers.Driver_NameColumn.MaxLength)
                    ' Description, ServiceType and StartMode are read without a null check. Only
                    ' PathName is tested, so a null in the others goes to the Catch.
                    r.Driver_Description = Left(mo("Description").ToString(), ds.SystemDrivers.Driver_DescriptionColumn.MaxLength)
                    If IsNothing(mo("PathName")) = False Then
                        r.Driver_Path = Left(mo("PathName").ToString(), ds.SystemDrivers.Driver_PathColumn.MaxLength)
                    End If
                    r.Driver_Type = Left(mo("ServiceType").ToString(), ds.SystemDrivers.Driver_TypeColumn.MaxLength)
                    r.Driver_StartMode = Left(mo("StartMode").ToString(), ds.SystemDrivers.Driver_StartModeColumn.MaxLength)
                    ds.SystemDrivers.AddSystemDriversRow(r)
                Next
            Catch ex As Exception
                Dim r As SOSOSDataSet.SystemDriversRow
                r = ds.SystemDrivers.NewSystemDriversRow
                r.ID_Driver = ID
                r.Driver_Name = Left("Error: " + ex.Message, ds.SystemDrivers.Driver_NameColumn.MaxLength)
                ds.SystemDrivers.AddSystemDriversRow(r)
                ErrorLog(ex, MachineName, "SystemDrivers", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Task rows are filled by ScheduledTasks.GetTaskInfo, which writes straight into ds.Tasks for
    ''' this machine and ID.
    ''' </summary>
    Public Sub GetTasks()
        Try
            Dim st As ScheduledTasks
            st = New ScheduledTasks()
            st.GetTaskInfo(MachineName, ID, SystemRoot, ds.Tasks)
        Catch ex As Exception
            Dim r As SOSOSDataSet.TasksRow
            r = ds.Tasks.NewTasksRow
            r.ID_Tasks = ID
            r.Task_ID = -1
            ' The error row has Task_ID -1, and its job name holds the bare exception message
            ' without an "Error:" prefix.
            r.Task_JobName = Left(ex.Message, ds.Tasks.Task_JobNameColumn.MaxLength)
            ds.Tasks.AddTasksRow(r)
            ' Access-denied failures still get an error row but are not logged. The exact type
            ' comparison means subclasses of UnauthorizedAccessException are still logged.
            If ex.GetType IsNot GetType(UnauthorizedAccessException) Then
                ErrorLog(ex, MachineName, "Tasks", ErrLogLevel.Errors)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Records the current account in UserLogin with the current local time. It runs only when UID
    ''' is set.
    ''' </summary>
    Public Sub GetUserLogin()
        If UID <> "" Then
            Try
                Dim user As SOSOSDataSet.UserLoginRow
                user = ds.UserLogin.NewUserLoginRow
                user.UserID = UID
                user.LoginTime = Now
                ' UID is expected as "DOMAIN\name". Without a backslash, index 1 does not exist,
                ' and the Catch records the error instead.
                user.AcctDomain = Split(UID, "\")(0)
                user.AcctName = Split(UID, "\")(1)
                If ds.PC.Count > 0 Then
                    If ds.PC.Item(0).IsPC_DomainNameNBNull = False Then
                        ' The resource domain comes from the first PC row's NetBIOS domain, when
                        ' that row and value exist.
                        user.ResourceDomain = ds.PC.Item(0).PC_DomainNameNB
                    End If
                End If
                user.PCName = MachineName
                user.ID = ID
                ds.UserLogin.AddUserLoginRow(user)
            Catch ex As Exception
                Dim user As SOSOSDataSet.UserLoginRow
                user = ds.UserLogin.NewUserLoginRow
                user.UserID = UID
                user.LoginTime = Now
                ' The error row keeps UserID and LoginTime and puts the message in AcctDomain. The
                ' other fields stay unset.
                user.AcctDomain = Left("Error: " + ex.Message, ds.UserLogin.AcctDomainColumn.MaxLength)
                ds.UserLogin.AddUserLoginRow(user)
                ErrorLog(ex, MachineName, "UserLogin", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

#End Region

#End Region

End Class
