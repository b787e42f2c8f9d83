' Collects inventory about a local or remote Windows machine into the shared typed dataset ds,
' with one public Get method filling one table (Ports and Profiles also set summary fields on
' ds.SOS, ds.PC or ds.AutoUpdate). Most WMI reads go through the shared wmi object by overwriting
' wmi.Path.RelativePath before each query, so these methods must run one at a time. Registry reads
' use the already opened base keys reg_hklm, reg_hkcr and reg_hku. Every row is stamped with ID,
' and text is cut to the column's MaxLength with Left. Each method catches its own failure, adds
' an "Error: " row and calls ErrorLog, so one failed table does not stop the others.
Imports System.IO
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Management
Imports System.Security.AccessControl

Partial Public Class Snoop
    Implements IDisposable

#Region " Data Collection "

    ''' <summary>
    ''' Adds one Permissions row per access control entry on each share already in ds.Shares, so
    ''' GetShares-style data must be loaded first. The method does nothing when the Shares table is
    ''' empty or IsWin32 is false.
    ''' </summary>
    Public Sub GetPermissions()

        If (ds.Shares.Count > 0) And IsWin32 Then

            ' Declared outside the loop so the outer Catch can name the share being processed when
            ' the failure happened.
            Dim Share As String = ""
            Dim drow As SOSOSDataSet.PermissionsRow
            ' Runs as a sequence number across all shares, starting at 0, rather than restarting
            ' for each share.
            Dim ID_Perm As Integer

            Try

                For Each row As SOSOSDataSet.SharesRow In ds.Shares

                    Share = row.Share_Desc
                    ' Shares whose description holds an error message, or that have no path,
                    ' cannot be queried and are skipped.
                    If Not Share.StartsWith("Error:") And Not row.IsShare_PathNull Then

                        Dim HasPerm As Boolean = False ' Does the share have permissions?
                        Dim rc As ManagementBaseObject = Nothing

                        ' -----
                        ' * This part could probably be done using Security Descriptor Class 
                        ' * http://msdn.microsoft.com/en-us/library/aa394402(VS.85).aspx
                        ' * Ignore errors simply because we need to test that permissions exist!
                        Try

                            ' Points the shared WMI object at this share's security setting
                            ' instance, so the call below acts on that one share.
                            wmi.Path.RelativePath = "Win32_LogicalShareSecuritySetting.Name=""" & Share & """"
                            ' The 5 second timeout keeps one unresponsive share from stalling the
                            ' whole scan.
                            Dim ts As New TimeSpan(0, 0, 0, 5)
                            Dim opt As New InvokeMethodOptions(Nothing, ts)
                            rc = wmi.InvokeMethod("GetSecurityDescriptor", Nothing, opt)

                        Catch ex As ManagementException
                            ' NotFound means the share has no security setting object, and it is
                            ' recorded as Everyone with Full Control. HasPerm then stops the DACL
                            ' walk below, since rc stays Nothing.
                            If ex.ErrorCode = ManagementStatus.NotFound Then
                                drow = ds.Permissions.NewPermissionsRow
                                drow.ID_Perm = ID
                                drow.Perm_ID = ID_Perm
                                drow.Perm_Target = Share
                                drow.Perm_Type = "Allow"
                                drow.Perm_Name = "Everyone"
                                drow.Perm_Permission = "Full Control"
                                ds.Permissions.AddPermissionsRow(drow)
                                HasPerm = True
                                ID_Perm += 1
                            Else
                                ' Any other WMI error is rethrown to the outer Catch, which adds
                                ' one error row and ends processing of the remaining shares.
                                Throw
                            End If
                        End Try
                        ' -----

                        If Not HasPerm Then
                            ' The returned descriptor carries its DACL as an array of ACE objects,
                            ' and each ACE becomes one row.
                            Dim sd As ManagementBaseObject = rc.Item("Descriptor")
                            Dim dacl As ManagementBaseObject() = sd.Item("DACL")
                            For Each ace As ManagementBaseObject In dacl
                                drow = ds.Permissions.NewPermissionsRow
                                drow.ID_Perm = ID
                                drow.Perm_ID = ID_Perm
                                drow.Perm_Target = Share
                                ' Choose is 1-based, so AceType 0 maps to "Allow", 1 to "Deny" and
                                ' 2 to "Audit".
                                drow.Perm_Type = Choose(Convert.ToInt64(ace.Item("AceType")) + 1, "Allow", "Deny", "Audit").ToString
                                Dim trustee As ManagementBaseObject = ace.Item("Trustee")
                                ' A domain-qualified trustee is stored as "Domain\Name". Without a
                                ' domain the bare name is used, and with neither the name is left
                                ' unset.
                                If Not IsNothing(trustee.Item("Domain")) Then
                                    drow.Perm_Name = Left(trustee.Item("Domain").ToString & "\" & trustee.Item("Name").ToString, ds.Permissions.Perm_NameColumn.MaxLength)
                                ElseIf Not IsNothing(trustee.Item("Name")) Then
                                    drow.Perm_Name = Left(trustee.Item("Name").ToString, ds.Permissions.Perm_NameColumn.MaxLength)
                                End If
                                ' MaskToString turns the numeric access mask into text, which is
                                ' then cut to fit the column.
                                drow.Perm_Permission = Left(MaskToString(Convert.ToInt32(ace.Item("AccessMask"))), ds.Permissions.Perm_PermissionColumn.MaxLength)
                                ds.Permissions.AddPermissionsRow(drow)
                                ID_Perm += 1
                            Next
                        End If

                    End If

                Next

            Catch ex As Exception

                ' The error row uses Perm_ID -1 and places the message in Perm_Type. If the
                ' failure came before any share was read, it is filed under the first share.
                drow = ds.Permissions.NewPermissionsRow
                drow.ID_Perm = ID
                drow.Perm_ID = -1
                If Share = "" Then Share = ds.Shares.Item(0).Share_Desc
                drow.Perm_Target = Share
                drow.Perm_Type = Left("Error: " & ex.Message, ds.Permissions.Perm_TypeColumn.MaxLength)
                ds.Permissions.AddPermissionsRow(drow)
                ID_Perm += 1
                ErrorLog(ex, MachineName, "Permissions", ErrLogLevel.Errors)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes a single Ports row holding counts of serial, parallel, infrared, PCMCIA, USB and
    ''' FireWire devices, each counted by enumerating the matching WMI class.
    ''' </summary>
    Public Sub GetPorts()

        Dim drow As SOSOSDataSet.PortsRow
        Dim instance As ManagementObject
        Try

            ' The row is built first but added only after every count succeeds. A failure midway
            ' therefore leaves just the error row.
            drow = ds.Ports.NewPortsRow
            drow.ID_Ports = ID

            Dim ports As Integer = 0
            wmi.Path.RelativePath = "Win32_SerialPort"
            ' Only the number of instances matters, so the loop body simply counts.
            For Each instance In wmi.GetInstances
                ports += 1
            Next
            drow.Ports_Serial = ports

            ports = 0
            wmi.Path.RelativePath = "Win32_ParallelPort"
            For Each instance In wmi.GetInstances
                ports += 1
            Next
            drow.Ports_Parallel = ports

            ports = 0
            wmi.Path.RelativePath = "Win32_InfraredDevice"
            For Each instance In wmi.GetInstances
                ports += 1
            Next
            drow.Ports_IR = ports

            ports = 0
            wmi.Path.RelativePath = "Win32_PCMCIAController"
            For Each instance In wmi.GetInstances
                ports += 1
            Next
            drow.Ports_PCMCIA = ports
            ' The flag is only ever set to True here, never cleared, and it assumes ds.SOS already
            ' holds a row at index 0.
            If ports > 0 Then ds.SOS(0).PCMCIA = True

            ports = 0
            wmi.Path.RelativePath = "Win32_USBController"
            For Each instance In wmi.GetInstances
                ports += 1
            Next
            drow.Ports_USB = ports
            If ports > 0 Then ds.SOS(0).USB = True

            ports = 0
            wmi.Path.RelativePath = "Win32_1394Controller"
            For Each instance In wmi.GetInstances
                ports += 1
            Next
            drow.Ports_Firewire = ports

            ' At the time of writing there is no WMI class for PS2 Ports
            ' To detect PS2 Port you have to :
            ' 1. Detect for PS keyboard & PS2 Mouse
            ' 2. This is your port count!
            ds.Ports.AddPortsRow(drow)

        Catch ex As Exception
            drow = ds.Ports.NewPortsRow
            drow.ID_Ports = ID
            drow.Ports_Message = Left("Error: " & ex.Message, ds.Ports.Ports_MessageColumn.MaxLength)
            ds.Ports.AddPortsRow(drow)
            ErrorLog(ex, MachineName, "Ports", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one Printers row per WMI printer, numbered from 0. It also records on ds.SOS(0) the
    ''' name of a printer that looks like a physical device.
    ''' </summary>
    Public Sub GetPrinters()

        Dim drow As SOSOSDataSet.PrintersRow
        Dim instance As ManagementObject
        Dim port As String

        Try
            Dim printers As Integer = 0
            wmi.Path.RelativePath = "Win32_Printer"
            For Each instance In wmi.GetInstances
                drow = ds.Printers.NewPrintersRow
                drow.ID_Printer = ID
                drow.Printer_ID = printers
                drow.Printer = Left(instance("Caption").ToString, ds.Printers.PrinterColumn.MaxLength)
                drow.Printer_Port = Left(instance("PortName").ToString, ds.Printers.Printer_PortColumn.MaxLength)
                ' Classification uses the first three characters of the port name, so for example
                ' "USB001" gives "USB" and "LPT1:" gives "LPT".
                port = Left(drow.Printer_Port, 3)
                ' SOS 2.6.3 Remove spurious printers (fax, XPS, PDF Creators...)
                If (port = "LPT" Or port = "COM" Or port = "USB" Or port = "DOT") And _
                    Not drow.Printer.StartsWith("Acrobat") _
                    And Not drow.Printer.StartsWith("Generic") _
                    And Not drow.Printer.StartsWith("\\") Then
                    ' Only printers that pass the port and name filter get their share name
                    ' recorded. All printers are still added as rows below.
                    If Not IsNothing(instance("ShareName")) Then drow.Printer_SharedAs = Left(instance("ShareName").ToString, ds.Printers.Printer_SharedAsColumn.MaxLength)
                    ' Each matching printer overwrites this field, so the last matching printer in
                    ' WMI order is the one kept.
                    ds.SOS(0).Printer = drow.Printer
                End If
                ds.Printers.AddPrintersRow(drow)
                printers += 1
            Next

        Catch ex As Exception
            drow = ds.Printers.NewPrintersRow
            drow.ID_Printer = ID
            drow.Printer_ID = -1
            drow.Printer = Left("Error: " & ex.Message, ds.Printers.PrinterColumn.MaxLength)
            ds.Printers.AddPrintersRow(drow)
            ' A generic WMI failure is logged at the Full level only, and the method returns
            ' before the normal Errors level log.
            If ex.GetType Is GetType(ManagementException) Then
                Dim mex As ManagementException = ex
                If mex.ErrorCode = ManagementStatus.Failed Then
                    ErrorLog(ex, MachineName, "Printers", ErrLogLevel.Full)
                    Exit Sub
                End If
            End If
            ErrorLog(ex, MachineName, "Printers", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one Processes row per running process, with owner and working set size, then sorts the
    ''' table by process ID. It runs only when IsWin32 is true.
    ''' </summary>
    Public Sub GetProcesses()

        If IsWin32 Then

            Const QueryResource As String = "Win32_Process"
            Dim drow As SOSOSDataSet.ProcessesRow
            ' A one-element array that the WMI GetOwner call fills, and only its first slot, the
            ' user name, is read.
            Dim owner(0) As String
            Dim instance As ManagementObject

            Try

                wmi.Path.RelativePath = QueryResource
                For Each instance In wmi.GetInstances
                    drow = ds.Processes.NewProcessesRow
                    drow.ID_Process = ID
                    drow.ProcessID = Convert.ToInt32(instance("ProcessID"))
                    drow.Process = Left(instance("Description").ToString, ds.Processes.ProcessColumn.MaxLength)
                    If Not IsNothing(instance("ExecutablePath")) Then drow.Process_Path = Left(instance("ExecutablePath").ToString, ds.Processes.Process_PathColumn.MaxLength)
                    Try
                        ' GetOwner returns 0 on success, and any other code leaves Process_Owner
                        ' unset.
                        Dim rc As Integer = Convert.ToInt32(instance.InvokeMethod("GetOwner", owner))
                        If rc = 0 Then drow.Process_Owner = Left(owner(0), ds.Processes.Process_OwnerColumn.MaxLength)
                    Catch ex As ManagementException When ex.ErrorCode = ManagementStatus.NotFound
                        ' 0x80041002 - not found. Ignore error.
                    End Try
                    ' WorkingSetSize is in bytes, so dividing by 1024 gives kilobytes. CInt rounds
                    ' half to even, so 1536 bytes is stored as 2.
                    drow.Process_Memory = CInt(Convert.ToInt64(instance("WorkingSetSize")) / 1024)

                    ds.Processes.AddProcessesRow(drow)
                Next
                ' Sorting happens once, after all rows are added.
                DataTableSort(ds.Processes, "ProcessID")

            Catch ex As Exception
                drow = ds.Processes.NewProcessesRow
                drow.ID_Process = ID
                drow.ProcessID = -1
                drow.Process = Left("Error: " & ex.Message, ds.Processes.ProcessColumn.MaxLength)
                ds.Processes.AddProcessesRow(drow)
                ErrorLog(ex, MachineName, "Processes", ErrLogLevel.Errors)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Lists user profiles from the ProfileList registry key, adds a Profiles row for each valid
    ''' profile folder plus one for the default profile, and sets the PC's user count. When the
    ''' caller is an administrator it also mounts unloaded user hives and records them in
    ''' ProfileList.
    ''' </summary>
    Public Sub GetProfiles()

        If IsWin32 Then

            Dim drow As SOSOSDataSet.ProfilesRow
            Dim Profile_Path As String = ""
            Dim Profile_Dir As String = ""
            Dim Profile As String
            Dim regkey, regkeypl As RegistryKey
            Dim LoadTime As LongDate
            Dim isAdminUser As Boolean
            Dim Owner As String
            Dim Mounted As Boolean

            Try

                ' Checked once, because it decides both whether hives may be mounted and how each
                ' profile's admin flag is found.
                isAdminUser = IsAdmin()

                ' Get list of registry hives (SIDs) that are already mounted (ie currently logged on)
                Dim SIDList() As String = reg_hku.GetSubKeyNames()

                ' Get list of user profiles
                regkeypl = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList", False)

                If Not IsNothing(regkeypl) Then

                    Dim SubKey As String
                    Dim Flags As Integer
                    Dim regsid As Byte()
                    Dim ID_Prof_Loaded As Integer = 0 ' Number of profiles loaded

                    ' Each subkey name is the profile's SID string, which also names its hive
                    ' under HKEY_USERS.
                    For Each SubKey In regkeypl.GetSubKeyNames()
                        Profile_Dir = SubKey
                        regkey = regkeypl.OpenSubKey(Profile_Dir, False)
                        ' A missing Flags value reads as -1, so the profile is treated as invalid
                        ' unless OSVer is 4.
                        Flags = CInt(regkey.GetValue("Flags", -1))    ' Profile Flags.
                        regsid = CType(regkey.GetValue("SID", Nothing), Byte())
                        ' Profile Flags = 0 = OK, -2023406080 = Bad SID
                        If (OSVer >= 6 And IsNothing(regsid)) Then Flags = -1
                        ' On OSVer 4 every entry is accepted whatever its flags.
                        If (Flags = 0) Or (OSVer = 4) Then
                            ' Counted before the folder check, so the user count includes valid
                            ' entries whose folder no longer exists.
                            ID_Prof_Loaded += 1
                            Profile_Path = regkey.GetValue("ProfileImagePath", "").ToString
                            ' For a remote machine, the local system drive prefix in the path is
                            ' swapped for SystemDrive, and ConvUNC then builds the path used for
                            ' the existence check.
                            If RemotePC <> "" Then Profile_Path = Profile_Path.Replace(Environment.ExpandEnvironmentVariables("%SystemDrive%"), SystemDrive)
                            If Directory.Exists(ConvUNC(RemotePC, Profile_Path)) Then
                                LoadTime.date_hi = CInt(regkey.GetValue("ProfileLoadTimeHigh", 0))
                                LoadTime.date_lo = CInt(regkey.GetValue("ProfileLoadTimeLow", 0))
                                Profile = Path.GetFileName(Profile_Path)
                                If Not IsNothing(regsid) Then
                                    ' The binary SID is preferred, and the SID text of the subkey
                                    ' name is used when that value is absent.
                                    Owner = SidToName(RemotePC, regsid)
                                Else
                                    Owner = SidToName(RemotePC, Profile_Dir)
                                End If
                                Mounted = False
                                If isAdminUser Then
                                    If Array.IndexOf(SIDList, Profile_Dir) < 0 Then ' Not already loaded? 
                                        ' A hive is mounted only by an administrator, only when it
                                        ' is not already listed under HKEY_USERS, and only when
                                        ' MountHive returns 0. Mounted hives go into ProfileList
                                        ' with a "*" prefix on the SID.
                                        If MountHive(RemotePC, Profile_Dir, Profile_Path & "\NTUSER.DAT") = 0 Then
                                            Mounted = True
                                            ProfileList.Add(Profile_Path, "*" & Profile_Dir)
                                        End If
                                    End If
                                End If
                                drow = ds.Profiles.NewProfilesRow
                                drow.ID_Profile = ID
                                drow.Profile = Left(Profile, ds.Profiles.ProfileColumn.MaxLength)
                                drow.Profile_Path = Left(Profile_Path, ds.Profiles.Profile_PathColumn.MaxLength)
                                If Owner <> "" Then drow.Profile_Owner = Left(Owner, ds.Profiles.Profile_OwnerColumn.MaxLength)
                                ' Without admin rights, or on OSVer 4, admin status comes from
                                ' rows already in ds.Admins for this ID and owner. So it depends
                                ' on that table being filled first.
                                If OSVer = 4 Or Not isAdminUser Then
                                    drow.Profile_IsAdmin = False
                                    If Not IsNothing(ds.Admins.FindByID_AdminAdmin_UserID(ID, Owner)) Then
                                        drow.Profile_IsAdmin = True
                                    End If
                                Else
                                    drow.Profile_IsAdmin = IsRemoteAdmin(MachineName, reg_hku, Owner)
                                End If
                                ' A zero load time means no time was recorded, and the column is
                                ' then left null.
                                If LoadTime.Long64 > 0 Then drow.Profile_LastLoad = DateTime.FromFileTime(LoadTime.Long64)
                                ds.Profiles.AddProfilesRow(drow)
                                ' Opening the hive is only a probe: a profile not mounted here is
                                ' added to ProfileList without a prefix, unless the open throws.
                                Try
                                    Dim regmount As RegistryKey = reg_hku.OpenSubKey(Profile_Dir & "\Control Panel", False)
                                    If Not IsNothing(regmount) Then regmount.Close()
                                    If Not Mounted Then ProfileList.Add(Profile_Path, Profile_Dir)
                                Catch
                                    ' Retain profile as not loaded
                                End Try
                            End If
                        End If
                        regkey.Close()
                    Next

                    ' Get default User
                    Profile = regkeypl.GetValue("DefaultUserProfile", "Default User").ToString()
                    regkeypl.Close()

                    ' Written only if a PC row already exists.
                    If ds.PC.Count > 0 Then ds.PC(0).PC_NumUsers = ID_Prof_Loaded

                    ' The default profile path is the first profile row's path with its last part
                    ' replaced. For example "C:\Users\UserA" and "Default" give
                    ' "C:\Users\Default".
                    If ds.Profiles.Count > 0 Then
                        drow = ds.Profiles.NewProfilesRow
                        drow.ID_Profile = ID
                        drow.Profile = Profile
                        Dim pathParts() As String = ds.Profiles.Item(0).Profile_Path.Split("\"c)
                        pathParts(pathParts.Length - 1) = Profile
                        Profile_Path = Join(pathParts, "\")
                        drow.Profile_Path = Left(Profile_Path, ds.Profiles.Profile_PathColumn.MaxLength)
                        drow.Profile_IsAdmin = False
                        ds.Profiles.AddProfilesRow(drow)
                        Mounted = False
                        If isAdminUser Then
                            ' The default profile is mounted under its folder name, not a SID,
                            ' using the same admin and not-already-loaded checks.
                            If Array.IndexOf(SIDList, Profile) < 0 Then ' Not already loaded?
                                If MountHive(RemotePC, Profile, Profile_Path & "\NTUSER.DAT") = 0 Then
                                    Mounted = True
                                    ProfileList.Add(Profile_Path, "*" & Profile)
                                End If
                            End If

                        End If
                    End If

                End If

            Catch ex As Exception

                ' A failure adds an "Error" profile carrying the message in Profile_Path, and rows
                ' added before the failure are kept.
                drow = ds.Profiles.NewProfilesRow
                drow.ID_Profile = ID
                drow.Profile = "Error"
                drow.Profile_IsAdmin = False
                drow.Profile_Path = Left("Error: " & ex.Message, ds.Profiles.Profile_PathColumn.MaxLength)
                ds.Profiles.AddProfilesRow(drow)
                ErrorLog(ex, MachineName, "Profiles", ErrLogLevel.Errors)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills the QFE table from each known hotfix registry location in turn, then copies the most
    ''' recently installed fix to AutoUpdate.
    ''' </summary>
    Public Sub GetQFE()

        Try

            ' Do HotFix gathering in one hit and write complete row (no need to change later). 
            ' Windows 2000 / XP / Server 2003
            GetQFE_2k(ds, reg_hklm, "SOFTWARE\Microsoft\Updates")
            ' Windows 98 / ME / Server 2000
            GetQFE_9x(ds, reg_hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Setup\Updates")
            ' Windows NT
            GetQFE_NT(ds, reg_hklm, "SOFTWARE\Microsoft\Windows NT\CurrentVersion\HotFix")
            ' Office
            GetQFE_Office(ds, reg_hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products")
            ' Windows Vista (n.b. Call last, as update entries exist elsewhere!)
            GetQFE_Vista(ds, reg_hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Component Based Servicing\ComponentDetect")

            ' Some special case code to post the last HotFix (based on install date) to AutoUpdate
            ' To simplify queries.
            If OSVer >= 5 Then
                ' lastqfedate starts as Nothing, which is Date.MinValue, so the first hotfix with
                ' an install date always replaces it.
                Dim lastqfe As String = ""
                Dim lastqfedate As Date = Nothing
                For Each row As SOSOSDataSet.QFERow In ds.QFE
                    If Not row.IsQFE_InstallDateNull Then
                        ' Strictly later dates win, so among fixes with equal dates the first one
                        ' read is kept.
                        If lastqfedate < row.QFE_InstallDate Then
                            lastqfe = row.QFE
                            lastqfedate = row.QFE_InstallDate
                        End If
                    End If
                Next
                If lastqfe <> "" And ds.AutoUpdate.Count > 0 Then
                    ' Only fills the value when no earlier step has set it, so an existing value
                    ' is never overwritten.
                    If ds.AutoUpdate(0).IsAutoUpdate_LastQFENull Then
                        ds.AutoUpdate(0).AutoUpdate_LastQFE = lastqfe
                        ds.AutoUpdate(0).AutoUpdate_LastQFEDate = lastqfedate
                    End If
                End If
            End If

        Catch ex As Exception
            Dim drow As SOSOSDataSet.QFERow
            drow = ds.QFE.NewQFERow
            drow.ID_QFE = ID
            drow.QFE = Left("Error: " & ex.Message, ds.QFE.QFEColumn.MaxLength)
            ds.QFE.AddQFERow(drow)
            ErrorLog(ex, MachineName, "QFE", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Reads each value named in My.Settings.RegistryList, written as "ROOT\path\value", and adds a
    ''' Registry row for each one that exists and is not empty.
    ''' </summary>
    Public Sub GetRegistry()

        ' Loop through get list
        Dim regkey As RegistryKey
        Dim reg As String
        Dim regroot, regpath, regvall As String
        Dim regsplit() As String
        Dim drow As SOSOSDataSet.RegistryRow
        Dim regval As String
        Dim regvalc As RegistryKey

        Try

            For Each reg In My.Settings.RegistryList
                If reg <> "" Then

                    ' The first segment is the hive and the last is the value name, and the middle
                    ' forms the key path.
                    regsplit = Split(reg, "\")
                    regroot = regsplit(0)
                    regvall = regsplit(UBound(regsplit))
                    ' Entries need at least one key segment between root and value. For
                    ' "HKLM\Bar", 8 - 4 - 3 - 2 = -1, so the entry is skipped without a row.
                    If reg.Length - regroot.Length - regvall.Length - 2 > 0 Then

                        ' For "HKLM\SOFTWARE\Foo\Bar" (length 21) this is Substring(5, 21 - 3 - 4
                        ' - 2), giving "SOFTWARE\Foo".
                        regpath = reg.Substring(regroot.Length + 1, reg.Length - regvall.Length - regroot.Length - 2)
                        regkey = reg_hklm
                        ' Root names match in either case, as full names or short forms. HKCU and
                        ' HKCC are opened on the remote machine when RemotePC is set.
                        Select Case regroot.ToUpper
                            Case "HKEY_LOCAL_MACHINE", "HKLM" : regkey = reg_hklm
                            Case "HKEY_CLASSES_ROOT", "HKCR" : regkey = reg_hkcr
                            Case "HKEY_CURRENT_USER", "HKCU" : If RemotePC <> "" Then regkey = RegistryKey.OpenRemoteBaseKey(RegistryHive.CurrentUser, RemotePC) Else regkey = Registry.CurrentUser
                            Case "HKEY_USERS", "HKU" : regkey = reg_hku
                            Case "HKEY_CURRENT_CONFIG", "HKCC" : If RemotePC <> "" Then regkey = RegistryKey.OpenRemoteBaseKey(RegistryHive.CurrentConfig, RemotePC) Else regkey = Registry.CurrentConfig
                            ' An unknown root adds an error row naming the entry, and the loop
                            ' moves on to the next one.
                            Case Else
                                drow = ds.Registry.NewRegistryRow
                                drow.ID_Registry = ID
                                drow.Registry_Key = Left("Error: Badly formatted key '" & reg & "'", ds.Registry.Registry_ValueColumn.MaxLength)
                                ds.Registry.AddRegistryRow(drow)
                                Continue For
                        End Select

                        regval = ""
                        regvalc = regkey.OpenSubKey(regpath, False)
                        If Not IsNothing(regvalc) Then

                            Dim regobject As Object = regvalc.GetValue(regvall)
                            If Not IsNothing(regobject) Then regval = regobject.ToString

                            ' Binary values print as their type name, so they are read again as
                            ' bytes and converted with ByteArrayToString.
                            If regval = "System.Byte[]" Then
                                Dim regvala() As Byte = CType(regvalc.GetValue(regvall), Byte())
                                regval = ByteArrayToString(regvala)
                            End If
                            regvalc.Close()

                        End If

                        ' Missing keys, missing values and empty values all leave regval empty,
                        ' and then no row is added.
                        If regval <> "" Then
                            drow = ds.Registry.NewRegistryRow
                            drow.ID_Registry = ID
                            drow.Registry_Key = Left(reg, ds.Registry.Registry_KeyColumn.MaxLength)
                            drow.Registry_Value = Left(CStr(regval), ds.Registry.Registry_ValueColumn.MaxLength)
                            ds.Registry.AddRegistryRow(drow)
                        End If

                    End If

                End If
            Next

        Catch ex As Exception
            drow = ds.Registry.NewRegistryRow
            drow.ID_Registry = ID
            drow.Registry_Key = Left("Error: " & ex.Message, ds.Registry.Registry_KeyColumn.MaxLength)
            ds.Registry.AddRegistryRow(drow)
            ErrorLog(ex, MachineName, "Registry", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one Services row per WMI service with its name, binary path, state and start mode. It
    ''' runs only when IsWin32 is true.
    ''' </summary>
    Public Sub GetServices()

        If IsWin32 Then

            Dim drow As SOSOSDataSet.ServicesRow
            Dim instance As ManagementObject
            Try

                wmi.Path.RelativePath = "Win32_Service"
                For Each instance In wmi.GetInstances
                    drow = ds.Services.NewServicesRow
                    drow.ID_Service = ID
                    drow.Service = Left(instance("Name").ToString, ds.Services.ServiceColumn.MaxLength)
                    ' Services without a path leave the column null, whereas name, state and start
                    ' mode are read unconditionally.
                    If Not IsNothing(instance("PathName")) Then drow.Service_Path = Left(instance("PathName").ToString, ds.Services.Service_PathColumn.MaxLength)
                    drow.Service_Status = Left(instance("State").ToString, ds.Services.Service_StatusColumn.MaxLength)
                    drow.Service_StartType = Left(instance("StartMode").ToString, ds.Services.Service_StartTypeColumn.MaxLength)
                    ds.Services.AddServicesRow(drow)
                Next

            Catch ex As Exception
                ' On failure, rows already added stay in the table and one error row follows them.
                drow = ds.Services.NewServicesRow
                drow.ID_Service = ID
                drow.Service = Left("Error: " & ex.Message, ds.Services.ServiceColumn.MaxLength)
                ds.Services.AddServicesRow(drow)
                ErrorLog(ex, MachineName, "Services", ErrLogLevel.Errors)
            End Try

        End If

    End Sub

#End Region

End Class
