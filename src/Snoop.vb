' Gathers an inventory of one Windows machine, local or remote, into a SOSOSDataSet. The
' constructor sets privileges and then runs GetInitialData, which opens the WMI class and the
' registry base keys, works out the machine ID, OS version, domain role, current user and admin
' flag, and adds the single SOS row. Each public Get method then reads WMI, ADSI, the registry or
' files and appends rows keyed by that ID. The Get methods rely on the fields filled by
' GetInitialData and on ds.SOS(0). When one fails, it adds an "Error: " row and logs the exception
' instead of rethrowing.
Option Strict On
Imports Microsoft.Win32
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Security.Permissions
Imports System.Management
Imports System.Runtime.InteropServices
Imports SOSOS.Misc

Partial Public Class Snoop
    Implements IDisposable

#Region "Private Vars"
    ''' <summary>
    ''' Empty string means the local machine; every remote-or-local branch in this class tests it
    ''' against "".
    ''' </summary>
    Private RemotePC As String
    ''' <summary>
    ''' Caller-owned dataset that every method appends rows to; it must not be null, which the
    ''' constructor enforces.
    ''' </summary>
    Private ds As SOSOSDataSet
    Private MachineName As String
    ''' <summary>
    ''' Composite key built in GetInitialData from machine name, system drive and MAC; each child
    ''' row stores it to link back to the SOS row.
    ''' </summary>
    Private ID As String
    Private IsWin32 As Boolean
    ''' <summary>
    ''' Major.minor OS version as a number, e.g. 5.1, compared against 4 to tell NT4 from later
    ''' releases.
    ''' </summary>
    Private OSVer As Double
    ''' <summary>
    ''' Win32_ComputerSystem.DomainRole: 0/1 standalone/member workstation, 2/3 standalone/member
    ''' server, 4/5 backup/primary domain controller.
    ''' </summary>
    Private DomainRole As Integer
    Private SystemRoot As String
    Private SystemDrive As String
    ''' <summary>
    ''' Shared ManagementClass whose RelativePath is switched between WMI classes; its Scope is
    ''' reused for queries so they reach the same machine.
    ''' </summary>
    Private wmi As ManagementClass
    Private reg_hklm As RegistryKey
    Private reg_hkcr As RegistryKey
    Private reg_hku As RegistryKey
    Private UID As String
    ''' <summary>
    ''' Machine SID prefix, filled by GetAccounts from the account whose SID ends in -500.
    ''' </summary>
    Private SID As String
    Private Netcard() As Integer = New Integer() {}
    ''' <summary>
    ''' Fixed en-US culture used to parse dates read from the registry, so results do not depend on
    ''' the local culture.
    ''' </summary>
    Private culture As System.Globalization.CultureInfo
    Private disposed As Boolean
    Private ProfileList As Dictionary(Of String, String)
#End Region

#Region "Constructors"
    Public Sub New(ByVal PC_Name As String, ByVal SOSOSds As SOSOSDataSet)
        ' A null dataset is rejected up front because every later step writes into it.
        If IsNothing(SOSOSds) Then Throw New ApplicationException("DataSet parameter can not be null")

        '
        ' Init private vars
        '
        RemotePC = PC_Name
        ds = SOSOSds
        MachineName = ""
        ID = ""
        IsWin32 = False
        OSVer = 0
        DomainRole = 0
        SystemRoot = ""
        SystemDrive = ""
        wmi = Nothing
        reg_hkcr = Nothing
        reg_hklm = Nothing
        reg_hku = Nothing
        SID = ""
        UID = ""
        ' The second argument makes the culture honour user overrides of en-US settings on this
        ' machine.
        culture = New System.Globalization.CultureInfo("en-US", True)

        'Grant Privs
        SetPrivileges()

        'With the privs lets cache the profile list
        ProfileList = New Dictionary(Of String, String)

        'Start initial Data gathering
        GetInitialData()
    End Sub
#End Region
#Region "Methods"
    ''' <summary>
    ''' Opens the data sources and fills the identity fields in order: registry hives, computer
    ''' system, operating system, network adapters, then the user and admin checks, and finally the
    ''' SOS row. Later Get methods depend on all of these.
    ''' </summary>
    Private Sub GetInitialData()
        Dim wmi_Item As ManagementObject
        Dim intPos As Integer
        Dim CurrentUser As String = ""

        'Create SOS Row with initial data
        Dim SOSrow As SOSOSDataSet.SOSRow
        Dim bIsAdmin As Boolean

        '
        ' Set parameters for remote                
        '
        If Not RemotePC = "" Then
            ' Connects with packet-level authentication and impersonation so the remote calls run
            ' as the caller's identity.
            Dim wmiConnection As New ManagementScope("\\" + RemotePC + "\root\cimv2")
            wmiConnection.Options.Authentication = AuthenticationLevel.Packet
            wmiConnection.Options.Impersonation = ImpersonationLevel.Impersonate
            wmiConnection.Connect()
        End If

        '
        ' Set Registry hives base keys for remote and local use
        '
        If Not RemotePC = "" Then
            ' Remote hives go through the remote registry service, while local ones use the static
            ' Registry keys. Either way, later code uses the same three fields.
            reg_hklm = RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, RemotePC)
            reg_hkcr = RegistryKey.OpenRemoteBaseKey(RegistryHive.ClassesRoot, RemotePC)
            reg_hku = RegistryKey.OpenRemoteBaseKey(RegistryHive.Users, RemotePC)
        Else
            reg_hklm = Registry.LocalMachine
            reg_hkcr = Registry.ClassesRoot
            reg_hku = Registry.Users
        End If

        Dim Prefix As String = ""
        If Not RemotePC = "" Then
            ' The prefix puts the remote namespace in front of each class name, e.g.
            ' \\PC1\root\cimv2:Win32_ComputerSystem; left empty, the local default namespace is
            ' used.
            Prefix = "\\" & RemotePC & "\root\cimv2:"
        End If

        '
        'Proceed with initial data gathering
        '
        wmi = New ManagementClass(Prefix & "Win32_ComputerSystem")
        ' When there are several instances, the fields keep the values of the last one.
        For Each wmi_Item In wmi.GetInstances()
            MachineName = wmi_Item.Item("Name").ToString()
            If Not IsNothing(wmi_Item.Item("UserName")) Then CurrentUser = wmi_Item.Item("UserName").ToString()
            If Not IsNothing(wmi_Item.Item("DomainRole")) Then DomainRole = Convert.ToInt32(wmi_Item.Item("DomainRole"))
        Next
        ' Changing only RelativePath keeps the server and namespace from the prefix and points the
        ' same object at another class.
        wmi.Path.RelativePath = "Win32_OperatingSystem"
        For Each wmi_Item In wmi.GetInstances()
            SystemRoot = wmi_Item.Item("WindowsDirectory").ToString() 'gets the %systemroot% variable
            ' The first two characters of the Windows directory give the drive, e.g. "C:\WINDOWS"
            ' gives "C:".
            SystemDrive = Left$(SystemRoot, 2)
            Dim tmp() As String = Split(wmi_Item.Item("Version").ToString(), ".")
            ' Only major.minor is kept, e.g. Version "5.1.2600" splits to {"5","1","2600"} and
            ' gives OSVer 5.1. The invariant culture keeps "." as the decimal point.
            If tmp.GetUpperBound(0) >= 1 Then OSVer = Double.Parse(tmp(0) + "." + tmp(1), Globalization.CultureInfo.InvariantCulture)
            ' OSType 18 is the Windows NT family value; IsWin32 gates the admin, account and
            ' admin-share checks.
            If Not IsNothing(wmi_Item.Item("OSType")) AndAlso Convert.ToInt32(wmi_Item.Item("OSType")) = 18 Then IsWin32 = True
        Next

        Dim strMAC As String = ""
        Dim strManufacturer As String = ""
        wmi.Path.RelativePath = "Win32_NetworkAdapter"
        For Each wmi_Item In wmi.GetInstances()
            strManufacturer = CStr(wmi_Item("Manufacturer"))
            ' Takes the first adapter that has a MAC, whose name does not start with "WAN", and
            ' whose manufacturer is not "Microsoft".
            If Not IsNothing(wmi_Item.Item("MACAddress")) AndAlso Not wmi_Item.Item("Name").ToString().StartsWith("WAN") And strManufacturer <> "Microsoft" Then
                strMAC = wmi_Item.Item("MACAddress").ToString()
                Exit For
            End If
        Next
        ' If no adapter passed the filter, the first configuration entry with any MAC is used
        ' instead.
        If strMAC = "" Then
            wmi.Path.RelativePath = "Win32_NetworkAdapterConfiguration"
            For Each wmi_Item In wmi.GetInstances()
                If Not IsNothing(wmi_Item.Item("MACAddress")) Then
                    strMAC = wmi_Item.Item("MACAddress").ToString()
                    Exit For
                End If
            Next
        End If

        ' For example "PC1" + "C:" + the MAC string. With no MAC found, the ID is only name plus
        ' drive.
        ID = MachineName + SystemDrive + strMAC
        Try
            ' Reading the system folder's timestamp through the ConvUNC path tests file access to
            ' the machine. Only NT-family machines turn a failure into an exception, which aborts
            ' construction.
            Dim datmod As Date = IO.File.GetLastWriteTime(ConvUNC(RemotePC, SystemRoot))
        Catch ex As Exception
            If IsWin32 Then Throw New ApplicationException("Can't get read from Administrative share", ex)
        End Try

        bIsAdmin = False
        ' For a remote machine, an empty WMI UserName falls back to GetRemoteUser over HKU.
        ' Locally, inside a remote session, the process identity is taken as the user.
        If Not RemotePC = "" Then
            If CurrentUser = "" Then CurrentUser = GetRemoteUser(MachineName, reg_hku)
        ElseIf Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso IsRemoteSession() Then
            CurrentUser = Environment.UserDomainName + "\" + Environment.UserName
        End If
        If CurrentUser <> "" Then
            intPos = InStr(CurrentUser, "\") 'check if user is on a domain
            If intPos > 0 Then
                UID = CurrentUser
                CurrentUser = Mid$(CurrentUser, intPos + 1)
            Else
                UID = MachineName + "\" + CurrentUser
            End If

            If IsWin32 Then
                If Not RemotePC = "" Then
                    ' Remote admin detection here needs OSVer above 4; remote NT4 users get
                    ' IsAdmin set later by GetAdmins.
                    If OSVer > 4 Then bIsAdmin = IsRemoteAdmin(MachineName, reg_hku, UID)
                Else
                    bIsAdmin = IsAdmin()
                End If
            End If
            ' Upper-cased so GetAdmins can compare it with the upper-cased member names.
            UID = UID.ToUpper
        End If

        ' All hardware and service flags start as False so the columns are never null;
        ' GetAutoUpdate may later set AutoUpdate on this row.
        SOSrow = ds.SOS.NewSOSRow
        SOSrow.ID = ID
        SOSrow.PC_Name = MachineName
        SOSrow.UserName = CurrentUser.ToLower
        SOSrow.IsAdmin = bIsAdmin
        SOSrow.CurrentDate = Now()
        SOSrow.DHCP = False
        SOSrow.Net_Services = False
        SOSrow.CDROM = False
        SOSrow.Modem = False
        SOSrow.SoundCard = False
        SOSrow.PCMCIA = False
        SOSrow.SCSI = False
        SOSrow.SmartCard = False
        SOSrow.USB = False
        SOSrow.AutoUpdate = False
        ds.SOS.AddSOSRow(SOSrow)
    End Sub

    ''' <summary>
    ''' Lists local user accounts, skipping domain controllers (role 4 and 5) and non-NT systems.
    ''' Standalone machines (roles 0 and 2) use WMI. Member machines use the ADSI WinNT provider.
    ''' Any failure becomes one error row.
    ''' </summary>
    Public Sub GetAccounts()
        Dim NewAccount As SOSOSDataSet.AccountsRow
        Dim objSearcher As ManagementObjectSearcher
        Dim oMgmt As ManagementObject
        Dim objQuery As ObjectQuery
        Dim f As DirectoryServices.DirectoryEntry
        Dim rootEntry As DirectoryServices.DirectoryEntry
        Dim flags As Integer
        Dim psid As String

        If DomainRole < 4 And IsWin32 Then 'Can't get local accounts on BDC or PDC
            Try
                '
                'To get this information with WMI or ADSI, on a standalone or Member, needs Admin rights! Otherwise go RegistryShell...
                '
                If DomainRole = 0 Or DomainRole = 2 Then 'if somewher in a workgroup or Member Server, perhaps WMI will let us do local accounts                    
                    ' Filtering Domain by machine name keeps only accounts from the local SAM, not
                    ' domain accounts.
                    objQuery = New ObjectQuery("Select * from Win32_UserAccount where Domain='" + MachineName + "'")
                    objSearcher = New ManagementObjectSearcher(wmi.Scope, objQuery)
                    For Each oMgmt In objSearcher.Get()
                        NewAccount = ds.Accounts.NewAccountsRow
                        NewAccount.ID_Account = ID
                        ' Text is cut to the column's MaxLength, because a longer string would
                        ' make the DataColumn throw.
                        NewAccount.Account = Left$(oMgmt("Name").ToString(), ds.Accounts.AccountColumn.MaxLength)
                        If Not IsNothing((oMgmt("FullName"))) AndAlso oMgmt("FullName").ToString.Length > 0 Then NewAccount.Account_FullName = Left$(oMgmt("FullName").ToString(), ds.Accounts.Account_FullNameColumn.MaxLength)
                        If Not IsNothing((oMgmt("Description"))) AndAlso oMgmt("Description").ToString.Length > 0 Then NewAccount.Account_Description = Left$(oMgmt("Description").ToString(), ds.Accounts.Account_DescriptionColumn.MaxLength)
                        NewAccount.Account_Disabled = CType(oMgmt("Disabled"), Boolean)
                        NewAccount.Account_LockedOut = CType(oMgmt("Lockout"), Boolean)
                        NewAccount.Account_PwdRequired = CType(oMgmt("PasswordRequired"), Boolean)
                        NewAccount.Account_PwdChangeable = CType(oMgmt("PasswordChangeable"), Boolean)
                        NewAccount.Account_PwdExpires = CType(oMgmt("PasswordExpires"), Boolean)
                        ' The built-in Administrator's SID ends in -500; dropping those four
                        ' characters leaves the machine SID prefix.
                        If Not IsNothing(oMgmt("SID")) AndAlso oMgmt("SID").ToString.EndsWith("-500") Then SID = oMgmt("SID").ToString.Substring(0, oMgmt("SID").ToString.Length - 4)
                        ds.Accounts.AddAccountsRow(NewAccount)
                    Next
                Else 'in a domain lets have ADSI query our local SAM database (even if it fails)
                    ' Enumerates every child of the computer object; the SchemaClassName test
                    ' keeps only "User" entries.
                    rootEntry = New DirectoryServices.DirectoryEntry("WinNT://" + MachineName + ",Computer")
                    For Each f In rootEntry.Children
                        If f.SchemaClassName = "User" Then
                            NewAccount = ds.Accounts.NewAccountsRow
                            NewAccount.ID_Account = ID
                            NewAccount.Account = Left$(f.Name, ds.Accounts.AccountColumn.MaxLength)
                            If Not IsNothing(f.Properties("FullName")) AndAlso f.Properties("FullName").Value.ToString.Length > 0 Then NewAccount.Account_FullName = Left$(f.Properties("FullName").Value.ToString(), ds.Accounts.Account_FullNameColumn.MaxLength)
                            If Not IsNothing(f.Properties("Description")) AndAlso f.Properties("Description").Value.ToString.Length > 0 Then NewAccount.Account_Description = Left$(f.Properties("Description").Value.ToString(), ds.Accounts.Account_DescriptionColumn.MaxLength)
                            ' UserFlags bits: &H2 disabled, &H10 locked out, &H20 password not
                            ' required, &H40 password can't change, &H10000 password never
                            ' expires. The last three are negated to fit the column meanings.
                            flags = CType(f.Properties("UserFlags").Value, Integer)
                            NewAccount.Account_Disabled = (flags And &H2) > 0
                            NewAccount.Account_LockedOut = (flags And &H10) > 0
                            NewAccount.Account_PwdRequired = Not ((flags And &H20) > 0)
                            NewAccount.Account_PwdChangeable = Not ((flags And &H40) > 0)
                            NewAccount.Account_PwdExpires = Not ((flags And &H10000) > 0)
                            If Not IsNothing(f.Properties("objectSID")) Then
                                ' The binary objectSID is converted to string form first, so the
                                ' same -500 suffix test as the WMI branch applies.
                                psid = SIDtoString(CType(f.Properties("objectSID").Value, Byte()))
                                If psid.EndsWith("-500") Then SID = psid.Substring(0, psid.Length - 4)
                            End If
                            ds.Accounts.AddAccountsRow(NewAccount)
                        End If
                    Next
                End If
            Catch ex As Exception
                ' The error row carries the message in the Account column, with all flags False so
                ' none are null.
                NewAccount = ds.Accounts.NewAccountsRow
                NewAccount.ID_Account = ID
                NewAccount.Account_Disabled = False
                NewAccount.Account_LockedOut = False
                NewAccount.Account_PwdRequired = False
                NewAccount.Account_PwdChangeable = False
                NewAccount.Account_PwdExpires = False
                NewAccount.Account = Left$("Error: " & ex.Message, ds.Accounts.AccountColumn.MaxLength)
                ds.Accounts.AddAccountsRow(NewAccount)
                ErrorLog(ex, MachineName, "Account", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Finds the local Administrators group and then its members through Win32_GroupUser. One row
    ''' is added per member, marked User or Group, and the table is sorted.
    ''' </summary>
    Public Sub GetAdmins()
        Dim NewAdmin As SOSOSDataSet.AdminsRow
        Dim objQuery As ObjectQuery
        Dim objSearcher As ManagementObjectSearcher
        Dim oMgmt As ManagementObject
        Dim Operation As EnumerationOptions
        Dim timeout As TimeSpan
        Dim strPath As String
        Dim strUser As String
        Dim strDomain As String = ""
        '
        Dim SOSrow As SOSOSDataSet.SOSRow
        'Let's get admins on the system
        If IsWin32 Then
            Try
                ' The group may be reported under BUILTIN or under the machine name; the domain of
                ' the first match is fed into the association query below.
                objQuery = New ObjectQuery("SELECT * FROM Win32_Group WHERE (Domain='BUILTIN' OR Domain='" + MachineName + "') AND Name='Administrators'")
                objSearcher = New ManagementObjectSearcher(wmi.Scope, objQuery)
                For Each oMgmt In objSearcher.Get()
                    strDomain = oMgmt("Domain").ToString
                    Exit For 'We Just want the first Administrators group
                Next

                'there are examples of Win32_GroupUser returning Both users and groups, some times the GC
                'doesn't return all the "users" or worst yet if it is in other domains, does not "drill down"
                objQuery = New ObjectQuery("Select PartComponent from Win32_GroupUser where GroupComponent=""" + "Win32_Group.Domain='" + strDomain + "',Name='Administrators'" + """")
                'Setup options to make the algorithm more efficient
                timeout = New TimeSpan(0, 0, 0, 30, 0) '30 Seconds?
                ' Arguments: no context, 30 s timeout, block size 1, not rewindable, return
                ' immediately; the remaining options are off. A slow member lookup then ends in a
                ' timeout instead of blocking.
                Operation = New EnumerationOptions(Nothing, timeout, 1, False, True, False, False, False, False, False)
                Try
                    objSearcher = New ManagementObjectSearcher(wmi.Scope, objQuery, Operation)
                    For Each oMgmt In objSearcher.Get()
                        NewAdmin = ds.Admins.NewAdminsRow
                        NewAdmin.ID_Admin = ID
                        strPath = oMgmt("PartComponent").ToString
                        ' PartComponent looks like
                        ' \\PC1\root\cimv2:Win32_UserAccount.Domain="DOM",Name="user1". Splitting
                        ' on quotes puts the domain at index 1 and the name at index 3.
                        strDomain = Split(strPath, """")(1)
                        strUser = Split(strPath, """")(3)
                        NewAdmin.Admin_UserID = strDomain + "\" + strUser
                        ' Any path naming Win32_Group, the class of the member, marks the member
                        ' as a group.
                        If strPath.IndexOf("Win32_Group") >= 0 Then NewAdmin.Admin_AcctType = "Group" Else NewAdmin.Admin_AcctType = "User"
                        ds.Admins.AddAdminsRow(NewAdmin)
                        ' Remote NT4 machines skip the admin check in GetInitialData, so a direct
                        ' user match here sets IsAdmin on the SOS row instead.
                        If RemotePC <> "" And OSVer = 4 And IsWin32 AndAlso UID = NewAdmin.Admin_UserID.ToUpper And NewAdmin.Admin_AcctType = "User" Then
                            SOSrow = ds.SOS(0)
                            SOSrow.IsAdmin = True
                        End If
                    Next
                Catch ex As ManagementException
                    ' A timeout keeps the members already added and goes on to the sort; any other
                    ' WMI error goes to the outer handler as an error row.
                    If ex.ErrorCode = ManagementStatus.Timedout Then
                        'Can't resolve all users
                    Else
                        Throw
                    End If
                End Try
                DataTableSort(ds.Tables("Admins"), "Admin_UserID")
            Catch ex As Exception
                NewAdmin = ds.Admins.NewAdminsRow
                NewAdmin.ID_Admin = ID
                NewAdmin.Admin_UserID = Left$("Error: " & ex.Message, ds.Admins.Admin_UserIDColumn.MaxLength)
                ds.Admins.AddAdminsRow(NewAdmin)
                ErrorLog(ex, MachineName, "Admins", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads Automatic Updates settings from policy keys first and then from the CurrentVersion
    ''' key. When the state is missing or "Error", it scans ReportingEvents.log. One AutoUpdate row
    ''' is always added, even on failure.
    ''' </summary>
    Public Sub GetAutoUpdate()
        Dim NewAuto As SOSOSDataSet.AutoUpdateRow
        Dim key As RegistryKey
        Dim iVal As Integer
        Dim strLine As String
        Dim Flds() As String
        Dim LogPath As String
        Dim windir As String = SystemRoot
        Dim strDate As String

        Try
            NewAuto = ds.AutoUpdate.NewAutoUpdateRow
            NewAuto.ID_AutoUpdate = ID
            NewAuto.AutoUpdate_Enabled = False
            NewAuto.AutoUpdate_UseSUS = False

            'Win2k/XP/2003 Specific
            key = reg_hklm.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU", False)
            If Not IsNothing(key) Then
                ' A missing NoAutoUpdate defaults to 0 and counts as enabled; UseWUServer is on
                ' for any nonzero value.
                iVal = CInt(key.GetValue("NoAutoUpdate", 0))
                NewAuto.AutoUpdate_Enabled = (iVal = 0)
                iVal = CInt(key.GetValue("UseWUServer", 0))
                NewAuto.AutoUpdate_UseSUS = (iVal <> 0)
                iVal = CInt(key.GetValue("AUOptions", 0))
                ' Choose is 1-based, so the index is shifted. Example: AUOptions 4 gives "Auto
                ' Install", 0 gives "Unknown", and 5 leaves the column null.
                NewAuto.AutoUpdate_Options = CStr(Choose(iVal + 1, "Unknown", "Disabled", "Notify Only", "Download", "Auto Install"))
                key.Close()
            End If

            'common for both is this
            key = reg_hklm.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate", False)
            If Not IsNothing(key) Then
                ' An empty WUServer still sets the column, to "", which the server match at the
                ' end treats as a non-match unless the setting is also empty.
                NewAuto.AutoUpdate_Server = Left$(CStr(key.GetValue("WUServer", "")), ds.AutoUpdate.AutoUpdate_ServerColumn.MaxLength)
                key.Close()
            End If

            'CurrentVersion Approach, could be a legacy win2000 machine or a win2only machine poilicies are by GP options
            key = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\WindowsUpdate\Auto Update", False)
            If Not IsNothing(key) Then
                'Let's hope now that we see something here...
                If NewAuto.AutoUpdate_Enabled = False Then
                    iVal = CInt(key.GetValue("AUOptions", 0))
                    If iVal > 1 Then NewAuto.AutoUpdate_Enabled = True
                    NewAuto.AutoUpdate_Options = CStr(Choose(iVal + 1, "Unknown", "Disabled", "Notify Only", "Download", "Auto Install"))
                End If
                ' A missing AUState defaults to 9, which maps to "Error" and so forces the log
                ' scan below.
                iVal = CInt(key.GetValue("AUState", 9))
                NewAuto.AutoUpdate_State = CStr(Choose(iVal + 1, "Initializing", "Wizard", "Detect Pending", "Download Pending", "Download in Progress", "Install Pending", "Install in Progress", "Disabled", "Reboot Pending", "Error"))
                strDate = key.GetValue("LastWaitTimeout", "").ToString
                ' LastWaitTimeout wins; NextDetectionTime is tried only when the first value does
                ' not parse as an en-US date.
                If Date.TryParse(strDate, culture, Globalization.DateTimeStyles.None, Nothing) Then
                    NewAuto.AutoUpdate_NextRun = Date.Parse(strDate, culture)
                Else
                    strDate = key.GetValue("NextDetectionTime", "").ToString
                    If Date.TryParse(strDate, culture, Globalization.DateTimeStyles.None, Nothing) Then NewAuto.AutoUpdate_NextRun = Date.Parse(strDate, culture)
                End If
                key.Close()
            End If

            If NewAuto.IsAutoUpdate_StateNull OrElse NewAuto.AutoUpdate_State = "Error" Then
                'The clients status on win2k and sometimes on the same machine the clients kept telling us that their **** Autoupdate status was fine & ok, but hey
                'the real world shows something different lets go and look at the auto update logs to see if there's something here...
                LogPath = ConvUNC(RemotePC, windir & "\SoftwareDistribution\ReportingEvents.log")

                If File.Exists(LogPath) Then
                    Dim fs As FileStream
                    Dim sr As StreamReader

                    ' Opened with FileShare.ReadWrite so the file can be read while another
                    ' process still has it open for writing.
                    fs = File.Open(LogPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    sr = New StreamReader(fs, True)
                    Do While sr.Peek >= 0
                        strLine = sr.ReadLine
                        Flds = strLine.Split(vbTab.ToCharArray)
                        ' Lines with 12 or 13 tab-separated fields are used; the 13-field form has
                        ' every column shifted right by one. Lines with event 148 or the all-zero
                        ' GUID are skipped, and each match overwrites the state, so the last
                        ' qualifying line wins.
                        Select Case Flds.Length
                            Case 12
                                If Flds(3) <> "148" And Flds(5) <> "{00000000-0000-0000-0000-000000000000}" Then NewAuto.AutoUpdate_State = Left$(Flds(8) + ", " + Flds(9) + ", " + Flds(10), ds.AutoUpdate.AutoUpdate_StateColumn.MaxLength)
                            Case 13
                                If Flds(4) <> "148" And Flds(6) <> "{00000000-0000-0000-0000-000000000000}" Then NewAuto.AutoUpdate_State = Left$(Flds(9) + ", " + Flds(10) + ", " + Flds(11), ds.AutoUpdate.AutoUpdate_StateColumn.MaxLength)
                        End Select
                    Loop
                    sr.Close()
                End If
            End If
            ' The SOS row's AutoUpdate flag needs a server equal to My.Settings.SUS_Server,
            ' ignoring case, with updates enabled and UseSUS set.
            If Not NewAuto.IsAutoUpdate_ServerNull AndAlso String.Compare(NewAuto.AutoUpdate_Server, My.Settings.SUS_Server, True) = 0 AndAlso NewAuto.AutoUpdate_Enabled And NewAuto.AutoUpdate_UseSUS Then ds.SOS(0).AutoUpdate = True
            ds.AutoUpdate.AddAutoUpdateRow(NewAuto)

        Catch ex As Exception
            NewAuto = ds.AutoUpdate.NewAutoUpdateRow
            NewAuto.ID_AutoUpdate = ID
            NewAuto.AutoUpdate_Enabled = False
            NewAuto.AutoUpdate_UseSUS = False
            ' This row stores the error text in the LastQFE column rather than in a name column.
            NewAuto.AutoUpdate_LastQFE = Left$("Error: " & ex.Message, ds.AutoUpdate.AutoUpdate_LastQFEColumn.MaxLength)
            ds.AutoUpdate.AddAutoUpdateRow(NewAuto)
            ErrorLog(ex, MachineName, "AutoUpdate", ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one BIOS row for each Win32_BIOS instance, with manufacturer, version and release date;
    ''' any failure adds a single error row instead.
    ''' </summary>
    Public Sub GetBIOS()
        Dim NewBIOS As SOSOSDataSet.BIOSRow

        Try
            wmi.Path.RelativePath = "Win32_BIOS"
            For Each s As ManagementObject In wmi.GetInstances()
                NewBIOS = ds.BIOS.NewBIOSRow
                NewBIOS.ID_BIOS = ID
                If Not IsNothing(s("Manufacturer")) Then NewBIOS.BIOS = Left$(s("Manufacturer").ToString(), ds.BIOS.BIOSColumn.MaxLength)
                ' With SMBIOS present, SMBIOSBIOSVersion is the version string used; otherwise the
                ' plain Version property is used.
                If CType(s("SMBIOSPresent"), Boolean) Then 'new dmi2.5 check
                    NewBIOS.BIOS_Version = Left$(s("SMBIOSBIOSVersion").ToString(), ds.BIOS.BIOS_VersionColumn.MaxLength)
                Else
                    NewBIOS.BIOS_Version = Left$(s("Version").ToString(), ds.BIOS.BIOS_VersionColumn.MaxLength)
                End If
                ' The release date is in WMI's CIM datetime text format, which the converter turns
                ' into a DateTime.
                NewBIOS.BIOS_Date = ManagementDateTimeConverter.ToDateTime(s("releasedate").ToString)
                ds.BIOS.AddBIOSRow(NewBIOS)
            Next
        Catch ex As Exception
            NewBIOS = ds.BIOS.NewBIOSRow
            NewBIOS.ID_BIOS = ID
            NewBIOS.BIOS = Left$("Error: " & ex.Message, ds.BIOS.BIOSColumn.MaxLength)
            ds.BIOS.AddBIOSRow(NewBIOS)
            ErrorLog(ex, MachineName, "BIOS", ErrLogLevel.Errors)
        End Try
    End Sub
#End Region
End Class
