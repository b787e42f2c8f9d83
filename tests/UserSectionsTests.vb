Imports System.Collections.Specialized
Imports System.Text
Imports Microsoft.Win32

' The users, shares, logs, files and registry sections of Snoop, called in fmMain's order.
Public Class UserSectionsTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the ErrorLog setting as it was before the constructor body runs, because VB runs field
    ''' initializers first; Dispose puts it back so later test classes see the value this class
    ''' found.
    ''' </summary>
    Private ReadOnly errorLog As Object = Global.SOSOS.My.MySettings.Default("ErrorLog")

    ' The error paths write the error log; its default path is a network share, and a log that
    ' can't be written shows a message box, so each test writes it to a temporary file.
    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts with the log pointed at
        ' this temporary file. UseRepository sets ErrorLog again, to "SOSOS_Err.txt", so tests
        ' that call it after construction write there instead.
        Global.SOSOS.My.MySettings.Default("ErrorLog") = Path.Combine(Path.GetTempPath(), "sosos-usersections-errors.txt")
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test; restoring the setting here keeps the in-memory settings
    ''' from leaking into other test classes.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.SOSOS.My.MySettings.Default("ErrorLog") = errorLog
    End Sub

    ''' <summary>
    ''' Serves both as the ProfileList key name and as alice's hive name under HKU. On XP the owner
    ''' is looked up from this key name, so the profiles test expects this exact text as
    ''' Profile_Owner.
    ''' </summary>
    Private Const AliceSid As String = "S-1-5-21-7-8-9-1001"

    ' A Windows XP computer: below version 6 a profile needs no binary SID, so its owner is
    ' looked up from the key name.
    Private Shared ReadOnly WindowsXP As XElement =
        <Win32_OperatingSystem><WindowsDirectory>/w\Windows</WindowsDirectory><Version>5.1.2600</Version><OSType type="uint16">18</OSType></Win32_OperatingSystem>

    ' GetPC, which the accounts and profiles fill in, needs the computer's domain.
    Private Shared ReadOnly Workgroup As XElement =
        <Win32_ComputerSystem><Name>TESTPC</Name><Domain>WORKGROUP</Domain><DomainRole type="uint16">0</DomainRole></Win32_ComputerSystem>

    ' A profile key of the ProfileList, its folder made when the folder is to exist.
    Private Shared Function AddProfile(sid As String, folder As String, flags As Integer, exists As Boolean) As RegistryKey
        ' The folder is made under the test's drive only when it is to exist. ProfileImagePath
        ' below gives the same place through "/w\...", which MONO_IOMAP resolves through the "/w"
        ' link.
        If exists Then Directory.CreateDirectory(Path.Combine(Drive, "Documents and Settings", folder))
        ' CreateSubKey opens the key if it is already there. The key is returned open, so callers
        ' must Close it or wrap it in Using.
        Dim k As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList\" & sid)
        k.SetValue("Flags", flags, RegistryValueKind.DWord)
        k.SetValue("ProfileImagePath", "/w\Documents and Settings\" & folder)
        Return k
    End Function

    ' An XP computer with alice logged on (her hive under HKU); the Snoop has run GetProfiles,
    ' as fmMain runs it before the per-profile sections.
    Private Shared Function AliceSnoop(ByRef ds As SOSOSDataSet) As Snoop
        ' The XP version lets the profile owner be found from the key name alone. Workgroup isn't
        ' needed, because GetPC is not run here.
        UseRepository(WindowsXP)
        AddProfile(AliceSid, "alice", 0, True).Close()
        ' An HKU key named by the SID stands for alice's loaded hive; the per-profile sections
        ' read the keys that HiveKey creates beneath it.
        Registry.Users.CreateSubKey(AliceSid).Close()
        Dim s As Snoop = NewSnoop(ds)
        ' GetProfiles must come first so the later sections find a profile row ("alice") to tie
        ' their rows to.
        s.GetProfiles()
        Return s
    End Function

    ''' <summary>
    ''' Opens or creates a key under alice's hive; the caller owns the returned key and must dispose
    ''' it.
    ''' </summary>
    Private Shared Function HiveKey(key As String) As RegistryKey
        Return Registry.Users.CreateSubKey(AliceSid & "\" & key)
    End Function

    ' Runs the action with one setting changed in memory, then puts the setting back.
    Private Shared Sub WithSetting(name As String, value As Object, action As Action)
        ' Settings are read and written by name through the default settings object, so any
        ' setting, including a StringCollection, can be swapped in.
        Dim settings = Global.SOSOS.My.MySettings.Default
        Dim old As Object = settings(name)
        settings(name) = value
        Try
            action()
        Finally
            ' The Finally restores the old value even when the action throws, so later tests don't
            ' inherit the changed setting. The EventsByLine test nests two calls, and they unwind
            ' in reverse order.
            settings(name) = old
        End Try
    End Sub

    ''' <summary>
    ''' Only accounts whose Domain is the computer's own are expected: bob in CORP gives no row.
    ''' GetPC then derives PC_SID from the accounts already read.
    ''' </summary>
    <Fact>
    Public Sub AccountsAreTheLocalOnesAndGiveTheMachineSid()
        UseRepository(Workgroup,
            <Win32_UserAccount><Domain>TESTPC</Domain><Name>Administrator</Name><FullName></FullName><Description>Built-in account</Description><SID>S-1-5-21-11-22-33-500</SID>
                <Disabled type="boolean">true</Disabled><Lockout type="boolean">false</Lockout><PasswordRequired type="boolean">true</PasswordRequired><PasswordChangeable type="boolean">true</PasswordChangeable><PasswordExpires type="boolean">false</PasswordExpires></Win32_UserAccount>,
            <Win32_UserAccount><Domain>TESTPC</Domain><Name>alice</Name><FullName>Alice Example</FullName><SID>S-1-5-21-11-22-33-1001</SID>
                <Disabled type="boolean">false</Disabled><Lockout type="boolean">true</Lockout><PasswordRequired type="boolean">false</PasswordRequired><PasswordChangeable type="boolean">false</PasswordChangeable><PasswordExpires type="boolean">true</PasswordExpires></Win32_UserAccount>,
            <Win32_UserAccount><Domain>CORP</Domain><Name>bob</Name><SID>S-1-5-21-44-55-66-500</SID></Win32_UserAccount>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        ' GetAccounts runs before GetPC because PC_SID is expected to come from the local -500
        ' account that GetAccounts reads.
        s.GetAccounts()
        s.GetPC()

        ' Sorting by name keeps the assertions independent of row order; "Administrator" sorts
        ' before "alice" both ordinally and by culture.
        Dim rows = ds.Accounts.Cast(Of SOSOSDataSet.AccountsRow).OrderBy(Function(r) r.Account).ToList
        Assert.Equal({"Administrator", "alice"}, rows.Select(Function(r) r.Account))
        ' The empty FullName element is expected to give a null column rather than an empty
        ' string.
        Assert.True(rows(0).IsAccount_FullNameNull)
        Assert.Equal("Built-in account", rows(0).Account_Description)
        Assert.Equal({True, False, True, True, False}, {rows(0).Account_Disabled, rows(0).Account_LockedOut, rows(0).Account_PwdRequired, rows(0).Account_PwdChangeable, rows(0).Account_PwdExpires})
        Assert.Equal("Alice Example", rows(1).Account_FullName)
        Assert.Equal({False, True, False, False, True}, {rows(1).Account_Disabled, rows(1).Account_LockedOut, rows(1).Account_PwdRequired, rows(1).Account_PwdChangeable, rows(1).Account_PwdExpires})
        ' The machine SID is the local -500 account's SID without its RID.
        Assert.Equal("S-1-5-21-11-22-33", ds.PC(0).PC_SID)
    End Sub

    <Fact>
    Public Sub AdminsAreTheMembersOfTheAdministratorsGroup()
        ' Builds a Win32_GroupUser association whose two references name a group in BUILTIN and a
        ' member given as a WMI path.
        Dim member = Function(group As String, part As String) _
            <Win32_GroupUser>
                <GroupComponent type="ref">\\TESTPC\root\cimv2:Win32_Group.Domain="BUILTIN",Name="<%= group %>"</GroupComponent>
                <PartComponent type="ref">\\TESTPC\root\cimv2:<%= part %></PartComponent>
            </Win32_GroupUser>
        ' Only the Administrators group exists as a Win32_Group. guest belongs to Users and is
        ' expected to give no row.
        UseRepository(
            <Win32_Group><Domain>BUILTIN</Domain><Name>Administrators</Name></Win32_Group>,
            member("Administrators", "Win32_UserAccount.Domain=""TESTPC"",Name=""alice"""),
            member("Administrators", "Win32_Group.Domain=""CORP"",Name=""Domain Admins"""),
            member("Users", "Win32_UserAccount.Domain=""TESTPC"",Name=""guest"""))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetAdmins()

        ' Sorted by DOMAIN\user; a group member is marked as a group.
        Dim rows = ds.Admins.Cast(Of SOSOSDataSet.AdminsRow).ToList
        Assert.Equal({"CORP\Domain Admins", "TESTPC\alice"}, rows.Select(Function(r) r.Admin_UserID))
        Assert.Equal({"Group", "User"}, rows.Select(Function(r) r.Admin_AcctType))
    End Sub

    <Fact>
    Public Sub ProfilesWithAFolderAreListedWithTheDefaultUser()
        ' XP lets the owner come from the key name; Workgroup supplies the domain that GetPC
        ' needs.
        UseRepository(WindowsXP, Workgroup)
        Using k As RegistryKey = AddProfile(AliceSid, "alice", 0, True)
            ' These two DWORDs are the high and low halves of the last-load file time. Here they
            ' join into &H1C9C38012345678, the value checked below.
            k.SetValue("ProfileLoadTimeHigh", &H1C9C380, RegistryValueKind.DWord)
            k.SetValue("ProfileLoadTimeLow", &H12345678, RegistryValueKind.DWord)
        End Using
        ' bob has good flags but no folder: he gives no profile row, yet he still counts toward
        ' PC_NumUsers.
        AddProfile("S-1-5-21-7-8-9-1002", "bob", 0, False).Close()           ' no folder
        ' carol has a folder but Flags 1, so she is expected neither among the rows nor in the
        ' count.
        AddProfile("S-1-5-21-7-8-9-1003", "carol", 1, True).Close()          ' bad flags
        ' The key is opened writable; DefaultUserProfile names a folder beside the others, which
        ' becomes the "Default User" row with a path under the same parent.
        Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList", True).SetValue("DefaultUserProfile", "Default User")
        Dim ds As SOSOSDataSet = Nothing
        ' The version "5.1" is read the same under a culture whose decimal separator is a comma.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The German culture is in force only while the Snoop is built. GetPC and GetProfiles run
        ' after the original culture is restored.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim s As Snoop
        Try
            s = NewSnoop(ds)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        s.GetPC()

        s.GetProfiles()

        Assert.Equal({"alice", "Default User"}, ds.Profiles.Cast(Of SOSOSDataSet.ProfilesRow).Select(Function(r) r.Profile))
        Dim alice = ds.Profiles(0)
        Assert.Equal("/w\Documents and Settings\alice", alice.Profile_Path)
        ' No account database here: the owner is the SID in text form, as when a lookup fails.
        Assert.Equal(AliceSid, alice.Profile_Owner)
        Assert.False(alice.Profile_IsAdmin)
        ' Date.FromFileTime of the joined 64-bit value matches what Snoop builds from the high and
        ' low DWORDs.
        Assert.Equal(Date.FromFileTime(&H1C9C38012345678L), alice.Profile_LastLoad)
        Assert.Equal("/w\Documents and Settings\Default User", ds.Profiles(1).Profile_Path)
        ' Default User has no load-time values, so its LastLoad is expected to stay null.
        Assert.True(ds.Profiles(1).IsProfile_LastLoadNull)
        ' Both profiles with good flags count, the one without a folder too.
        Assert.Equal(2, ds.PC(0).PC_NumUsers)
    End Sub

    <Fact>
    Public Sub UserLoginSplitsTheConsoleUser()
        ' Each case is the UserName, the expected domain and the expected name. A bare "tester"
        ' takes the computer name as its domain, and the name is expected upper-cased.
        For Each c In {({"CORP\bob", "CORP", "BOB"}), ({"tester", "TESTPC", "TESTER"})}
            ' Each case gets a fresh repository, whose computer system carries that case's
            ' UserName.
            UseRepository(<Win32_ComputerSystem><Name>TESTPC</Name><UserName><%= c(0) %></UserName><DomainRole type="uint16">0</DomainRole></Win32_ComputerSystem>)
            Dim ds As SOSOSDataSet = Nothing
            Dim s As Snoop = NewSnoop(ds)

            s.GetUserLogin()

            Dim row = ds.UserLogin.Cast(Of SOSOSDataSet.UserLoginRow).Single
            Assert.Equal(c(1) & "\" & c(2), row.UserID)
            Assert.Equal(c(1), row.AcctDomain)
            Assert.Equal(c(2), row.AcctName)
            Assert.Equal("TESTPC", row.PCName)
            Assert.Equal(ID, row.ID)
        Next
    End Sub

    <Fact>
    Public Sub DesktopReadsTheProfileHive()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = AliceSnoop(ds)
        Using k As RegistryKey = HiveKey("Control Panel\Desktop")
            k.SetValue("Wallpaper", "C:\Windows\Web\bliss.bmp")
            k.SetValue("SCRNSAVE.EXE", "C:\Windows\system32\logon.scr")
            k.SetValue("ScreenSaveActive", "1")
            k.SetValue("ScreenSaveTimeOut", "600")
        End Using

        ' Desktop values are read from the HiveKey keys of the profile found by GetProfiles.
        s.GetDesktop()

        Dim row = ds.Desktop.Cast(Of SOSOSDataSet.DesktopRow).Single
        Assert.Equal("alice", row.ID_Profile)
        Assert.Equal("C:\Windows\Web\bliss.bmp", row.Desktop_Wallpaper)
        Assert.Equal("C:\Windows\system32\logon.scr", row.Desktop_ScreenSaver)
        ' The string "1" is expected to read as True and "600" as the number 600. With no
        ' ScreenSaverIsSecure value written, IsSecure is expected False.
        Assert.True(row.Desktop_SS_Active)
        Assert.Equal(600, row.Desktop_SS_Timeout)
        Assert.False(row.Desktop_SS_IsSecure)
    End Sub

    <Fact>
    Public Sub EmailListsEachAccountsMailFile()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = AliceSnoop(ds)
        ' New Byte(2999) holds 3000 bytes, because VB gives the upper bound.
        WriteFile("Mail\alice.pst", New Byte(2999) {})
        Dim outlook As String = "Software\Microsoft\Windows NT\CurrentVersion\Windows Messaging Subsystem\Profiles\Outlook\"
        ' Each subkey under the Outlook profile stands for one mail file. This one gives its path
        ' as the string value 001e6700.
        Using k As RegistryKey = HiveKey(outlook & "0a0d0200000000000000000000000000")
            k.SetValue("00036601", New Byte() {&H84, &H19, 0, 0}, RegistryValueKind.Binary)
            k.SetValue("001e6700", "/w\Mail\alice.pst")
        End Using
        Using k As RegistryKey = HiveKey(outlook & "0b0d0200000000000000000000000000")
            ' The 00036601 bytes here differ from the first key's, and the test expects this key
            ' to read as not cached while the first reads as cached.
            k.SetValue("00036601", New Byte() {4, 0, 0, 0}, RegistryValueKind.Binary)
            ' The path is given instead as Unicode bytes with a trailing null in 001f6700, and is
            ' expected to come out as plain text without the null.
            k.SetValue("001f6700", Encoding.Unicode.GetBytes("/w\Mail\gone.pst" & vbNullChar), RegistryValueKind.Binary)
        End Using

        s.GetEmail()

        Dim rows = ds.Email.Cast(Of SOSOSDataSet.EmailRow).OrderBy(Function(r) r.Email_PST_Path).ToList
        Assert.Equal({"/w\Mail\alice.pst", "/w\Mail\gone.pst"}, rows.Select(Function(r) r.Email_PST_Path))
        ' The profile name is compared ignoring case.
        Assert.All(rows, Sub(r) Assert.Equal("Outlook", r.Email_ProfileName, ignoreCase:=True))
        Assert.All(rows, Sub(r) Assert.Equal("alice", r.ID_Profile))
        ' 3000 bytes round to 3 KB; a file that isn't there counts 0.
        Assert.Equal({3, 0}, rows.Select(Function(r) r.Email_PST_Size))
        Assert.Equal({True, False}, rows.Select(Function(r) r.Email_CachedMode))
        ' Email_ID values are sorted first, since the test doesn't rely on the order of the rows.
        Assert.Equal({0, 1}, rows.Select(Function(r) r.Email_ID).OrderBy(Function(i) i))
    End Sub

    <Fact>
    Public Sub InternetKeepsLocalBypassApartFromTheExceptions()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = AliceSnoop(ds)
        Dim settings As String = "Software\Microsoft\Windows\CurrentVersion\Internet Settings"
        Using k As RegistryKey = HiveKey(settings)
            k.SetValue("ProxyEnable", 1, RegistryValueKind.DWord)
            k.SetValue("ProxyServer", "proxy.corp:8080")
            ' "<local>" is expected to be removed from the exception list and to set
            ' ProxyBypassLocal instead, which leaves "*.corp;10.*".
            k.SetValue("ProxyOverride", "*.corp;10.*;<local>")
        End Using
        Using k As RegistryKey = HiveKey(settings & "\5.0\Cache\Content")
            ' The cache limit is read from its own subkey, 5.0\Cache\Content, and is expected
            ' unchanged as 51200.
            k.SetValue("CacheLimit", 51200, RegistryValueKind.DWord)
        End Using

        s.GetInternet()

        Dim row = ds.Internet.Cast(Of SOSOSDataSet.InternetRow).Single
        Assert.Equal("alice", row.ID_Profile)
        Assert.True(row.Internet_ProxyEnabled)
        Assert.Equal("proxy.corp:8080", row.Internet_ProxyServers)
        Assert.Equal("*.corp;10.*", row.Internet_ProxyExceptions)
        Assert.True(row.Internet_ProxyBypassLocal)
        Assert.Equal(51200, row.Internet_CacheSize)
    End Sub

    <Fact>
    Public Sub MappedDrivesAndPrintersOfTheProfile()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = AliceSnoop(ds)
        ' Each entry is the key name, the remote path and the ConnectionType. The lower-case key
        ' names are expected upper-cased; type 1 reads as Disk and 2 as Printer.
        For Each m In {({"z", "\\files\share", "1"}), ({"lpt2", "\\print\laser", "2"})}
            Using k As RegistryKey = HiveKey("Network\" & m(0))
                k.SetValue("RemotePath", m(1))
                k.SetValue("ProviderName", "Microsoft Windows Network")
                k.SetValue("ConnectionType", CInt(m(2)), RegistryValueKind.DWord)
            End Using
        Next

        s.GetMapped()

        ' Ordering by path puts "\\files" before "\\print", so Z comes first.
        Dim rows = ds.Mapped.Cast(Of SOSOSDataSet.MappedRow).OrderBy(Function(r) r.Mapped_Path).ToList
        Assert.Equal({"Z", "LPT2"}, rows.Select(Function(r) r.Mapped))
        Assert.Equal({"\\files\share", "\\print\laser"}, rows.Select(Function(r) r.Mapped_Path))
        Assert.Equal({"Disk", "Printer"}, rows.Select(Function(r) r.Mapped_Type))
        Assert.All(rows, Sub(r) Assert.Equal("alice", r.ID_Profile))
        Assert.All(rows, Sub(r) Assert.Equal("Microsoft Windows Network", r.Mapped_Provider))
    End Sub

    <Fact>
    Public Sub SharesLeaveOutHiddenOnesAndMaskTheTypeFlags()
        ' C$ is expected to be left out. Queue has no Path element, and 2147483649 keeps only its
        ' low byte, 1, which makes it a Printer.
        UseRepository(
            <Win32_Share><Name>C$</Name><Path>C:\</Path><Type type="uint32">2147483648</Type></Win32_Share>,
            <Win32_Share><Name>Public</Name><Path>C:\Public</Path><Type type="uint32">0</Type></Win32_Share>,
            <Win32_Share><Name>Laser</Name><Path>LPT1:</Path><Type type="uint32">1</Type></Win32_Share>,
            <Win32_Share><Name>Queue</Name><Type type="uint32">2147483649</Type></Win32_Share>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetShares()

        Dim rows = ds.Shares.Cast(Of SOSOSDataSet.SharesRow).ToList
        ' The rows are not sorted, so they follow the repository order of the shares that remain.
        Assert.Equal({"Public", "Laser", "Queue"}, rows.Select(Function(r) r.Share_Desc))
        ' The flag bits above the low byte (here "special share") are dropped.
        Assert.Equal({"Disk", "Printer", "Printer"}, rows.Select(Function(r) r.Share_Type))
        Assert.Equal("C:\Public", ds.Shares(0).Share_Path)
        Assert.True(ds.Shares(2).IsShare_PathNull)
    End Sub

    <Fact>
    Public Sub PermissionsListTheAcesOfEachShare()
        ' Each ACE sits in a v element, one per item of the DACL's object array. The trustee is
        ' given whole as an embedded object.
        Dim ace = Function(type As Integer, mask As Integer, trustee As XElement) _
            <v><Win32_ACE><AceType type="uint32"><%= type %></AceType><AccessMask type="uint32"><%= mask %></AccessMask>
                <Trustee type="object"><%= trustee %></Trustee></Win32_ACE></v>
        ' The method element supplies a canned GetSecurityDescriptor result (ReturnValue 0) that
        ' holds the given DACL for the named share.
        Dim setting = Function(share As String, aces As XElement()) _
            <Win32_LogicalShareSecuritySetting><Name><%= share %></Name>
                <method name="GetSecurityDescriptor"><ReturnValue type="uint32">0</ReturnValue>
                    <Descriptor type="object"><Win32_SecurityDescriptor><DACL type="object[]"><%= aces %></DACL></Win32_SecurityDescriptor></Descriptor>
                </method></Win32_LogicalShareSecuritySetting>
        UseRepository(
            <Win32_Share><Name>Public</Name><Path>C:\Public</Path><Type type="uint32">0</Type></Win32_Share>,
            <Win32_Share><Name>Open</Name><Path>C:\Open</Path><Type type="uint32">0</Type></Win32_Share>,
            <Win32_Share><Name>Odd</Name><Path>C:\Odd</Path><Type type="uint32">0</Type></Win32_Share>,
            setting("Public", {
                ace(0, &H1F01FF, <Win32_Trustee><Domain>BUILTIN</Domain><Name>Administrators</Name></Win32_Trustee>),
                ace(1, &H1301BF, <Win32_Trustee><Name>Everyone</Name></Win32_Trustee>),
                ace(0, &H1200A9, <Win32_Trustee><Domain>CORP</Domain><Name>bob</Name></Win32_Trustee>),
                ace(0, &H1200A8, <Win32_Trustee><Name>Guests</Name></Win32_Trustee>)}),
            setting("Odd", {ace(5, &H1200A9, <Win32_Trustee><Name>Everyone</Name></Win32_Trustee>)}))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        ' GetShares must run first; permissions are only gathered for the share rows it has made,
        ' which is why Open gets a row without any setting.
        s.GetShares()

        s.GetPermissions()

        Dim rows = ds.Permissions.Cast(Of SOSOSDataSet.PermissionsRow).OrderBy(Function(r) r.Perm_ID).ToList
        ' Open has no security setting, which means everyone has full control; the unknown ACE
        ' type of Odd ends the scan with an error row.
        Assert.Equal({-1, 0, 1, 2, 3, 4}, rows.Select(Function(r) r.Perm_ID))
        Assert.Equal({"Odd", "Public", "Public", "Public", "Public", "Open"}, rows.Select(Function(r) r.Perm_Target))
        Assert.StartsWith("Error: ", rows(0).Perm_Type)
        Assert.Equal({"Allow", "Deny", "Allow", "Allow", "Allow"}, rows.Skip(1).Select(Function(r) r.Perm_Type))
        Assert.Equal({"BUILTIN\Administrators", "Everyone", "CORP\bob", "Guests", "Everyone"}, rows.Skip(1).Select(Function(r) r.Perm_Name))
        ' The fourth ACE's mask matches none of the expected names and comes out as "Error"; an
        ' unknown mask doesn't stop the scan the way an unknown ACE type does.
        Assert.Equal({"Full Control", "Change & Read", "Read", "Error", "Full Control"}, rows.Skip(1).Select(Function(r) r.Perm_Permission))
    End Sub

    <Fact>
    Public Sub EventLogSettingsInKilobytesAndRetentionDays()
        ' Each log has the same sizes. 1049600 bytes / 1024 = 1025 KB and 20971520 / 1024 = 20480
        ' KB, the values asserted below.
        Dim logFile = Function(name As String, days As Long) _
            <Win32_NTEventlogFile><LogfileName><%= name %></LogfileName><FileSize type="uint64">1049600</FileSize>
                <MaxFileSize type="uint32">20971520</MaxFileSize><NumberOfRecords type="uint32">120</NumberOfRecords>
                <OverwriteOutDated type="uint32"><%= days %></OverwriteOutDated></Win32_NTEventlogFile>
        ' 4294967295 days is WMI's "never overwrite".
        UseRepository(logFile("Application", 7), logFile("Security", 4294967295L), logFile("System", 400))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetEventLogSettings()

        Dim rows = ds.EventLogSettings.Cast(Of SOSOSDataSet.EventLogSettingsRow).ToList
        Assert.Equal({"Application", "Security", "System"}, rows.Select(Function(r) r.EventSettings_Logfile))
        ' Both 4294967295 and 400 are expected as -1; only the 7-day setting is kept as it is.
        Assert.Equal({7, -1, -1}, rows.Select(Function(r) r.EventSettings_Retension))
        Assert.All(rows, Sub(r) Assert.Equal(1025, r.EventSettings_CurrentSize))
        Assert.All(rows, Sub(r) Assert.Equal(20480, r.EventSettings_MaxSize))
        Assert.All(rows, Sub(r) Assert.Equal(120, r.EventSettings_NumEntries))
    End Sub

    ' A new log of the run's file-backed event log (MONO_EVENTLOG_TYPE=local:folder) with the
    ' given messages, oldest first; each entry is a file "n.log" there, whose time and instance
    ' id a test may rewrite.
    Private Shared Function NewEventLog(ParamArray messages() As String) As String
        ' A unique 8-character name, "T" plus 7 hex digits, keeps this log apart from the logs of
        ' earlier tests in the shared store; the assertions filter rows by this name.
        Dim log As String = "T" & Guid.NewGuid.ToString("N").Substring(0, 7)
        EventLog.CreateEventSource(log & "Src", log)
        For Each m As String In messages
            ' Every entry is a Warning with event id 7, written oldest first, so entry 1 is the
            ' first message.
            EventLog.WriteEntry(log & "Src", m, EventLogEntryType.Warning, 7)
        Next
        Return log
    End Function

    Private Shared Sub RewriteEntry(log As String, index As Integer, field As String, value As String)
        ' The store's folder is the part of MONO_EVENTLOG_TYPE after "local:". Each log is a
        ' subfolder, and each entry is a file numbered from 1.
        Dim file As String = Path.Combine(Environment.GetEnvironmentVariable("MONO_EVENTLOG_TYPE").Substring("local:".Length), log, index & ".log")
        ' Only the line that starts with "field: " is replaced; all other lines are written back
        ' unchanged.
        Dim lines = IO.File.ReadAllLines(file).Select(Function(l) If(l.StartsWith(field & ": "), field & ": " & value, l)).ToArray
        IO.File.WriteAllLines(file, lines)
    End Sub

    <Fact>
    Public Sub EventLogsGiveTheEntriesOfTheLastDaysNewestFirst()
        ' In the third message a tab, a CRLF and four spaces are expected to come out as "part
        ' next  line", with the four spaces halved to two.
        Dim log As String = NewEventLog("too old", "second", "third" & vbTab & "part" & vbCrLf & "next    line")
        Dim oldest As Date = Now.AddDays(-30)
        ' Moving the first entry 30 days back puts it outside the 7-day window, and it also
        ' becomes the log's oldest entry, checked at the end.
        RewriteEntry(log, 1, "TimeGenerated", oldest.ToString("yyyyMMddHHmmssfff"))
        ' The expected Event_Code for this entry is 1025, which is &H401, the low part of
        ' &H40000401. The other entry keeps its written id, 7.
        RewriteEntry(log, 3, "InstanceID", &H40000401L.ToString)
        ' The log must be listed as a Win32_NTEventlogFile so GetEventLogSettings gives it a row,
        ' which then receives the oldest entry's time.
        UseRepository(<Win32_NTEventlogFile><LogfileName><%= log %></LogfileName></Win32_NTEventlogFile>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetEventLogSettings()

        s.GetEventLogs()

        ' Event_ID 0 is the newest entry, so after sorting the third message comes first.
        Dim rows = ds.EventLogs.Cast(Of SOSOSDataSet.EventLogsRow).Where(Function(r) r.Event_Logfile = log).OrderBy(Function(r) r.Event_ID).ToList
        ' EventsByDay (7) leaves out the entry of 30 days ago.
        Assert.Equal({0, 1}, rows.Select(Function(r) r.Event_ID))
        ' Tabs and line breaks become spaces, and a run of spaces is halved.
        Assert.Equal({"third part next  line", "second"}, rows.Select(Function(r) r.Event_Message))
        Assert.Equal({1025, 7}, rows.Select(Function(r) r.Event_Code))
        Assert.All(rows, Sub(r) Assert.Equal("Warning", r.Event_Type))
        Assert.All(rows, Sub(r) Assert.Equal(log & "Src", r.Event_Source))
        ' The oldest entry time is compared to the second, since the stored time carries
        ' milliseconds.
        Assert.Equal(oldest.ToString("yyyyMMddHHmmss"), ds.EventLogSettings.Cast(Of SOSOSDataSet.EventLogSettingsRow).Single.EventSettings_OldestEntry.ToString("yyyyMMddHHmmss"))
    End Sub

    <Fact>
    Public Sub EventsByLineKeepsTheNewestEntries()
        Dim log As String = NewEventLog("first", "second", "third")
        RewriteEntry(log, 1, "TimeGenerated", Now.AddDays(-30).ToString("yyyyMMddHHmmssfff"))
        ' No event log file instances are given and GetEventLogSettings isn't run, yet rows of the
        ' new log are still expected.
        UseRepository()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        ' The settings are Decimal values. With EventsByDay 0 and EventsByLine 2, only the two
        ' newest entries are expected, newest first.
        WithSetting("EventsByDay", 0D, Sub()
                                           WithSetting("EventsByLine", 2D, Sub() s.GetEventLogs())
                                       End Sub)

        Dim rows = ds.EventLogs.Cast(Of SOSOSDataSet.EventLogsRow).Where(Function(r) r.Event_Logfile = log).OrderBy(Function(r) r.Event_ID)
        Assert.Equal({"third", "second"}, rows.Select(Function(r) r.Event_Message))
    End Sub

    <Fact>
    Public Sub FileInfoRebasesEachPathOnTheSystemDrive()
        UseRepository()
        ' A copy of the xUnit assembly serves as a file with real version information; the 100
        ' zero bytes of tool.exe have none.
        Dim dll As String = WriteFile("Windows\system32\sosos.dll", IO.File.ReadAllBytes(GetType(FactAttribute).Assembly.Location))
        Dim tool As String = WriteFile("Tools\tool.exe", New Byte(99) {})
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        ' The list mixes a "C:"-prefixed path, a rooted one, a missing file and an empty entry.
        ' Only the first two files exist, so two rows are expected.
        WithSetting("FileInfoList", New StringCollection From {"C:\Windows\system32\sosos.dll", "\Tools\tool.exe", "\Tools\none.exe", ""}, Sub() s.GetFileInfo())

        ' "C:" gives way to the system drive, "\" gets it in front; a missing file gives no row.
        Dim rows = ds.FileInfo.Cast(Of SOSOSDataSet.FileInfoRow).ToList
        Assert.Equal({"/w\Windows\system32\sosos.dll", "/w\Tools\tool.exe"}, rows.Select(Function(r) r.FileInfo_Path))
        Assert.Equal(FileVersionInfo.GetVersionInfo(dll).FileVersion, ds.FileInfo(0).FileInfo_Version)
        ' Without version information, major.minor.build of zeros.
        Assert.Equal("0.0.0", ds.FileInfo(1).FileInfo_Version)
        ' The sizes are expected in bytes as Integers, not in KB.
        Assert.Equal({CInt(New FileInfo(dll).Length), 100}, rows.Select(Function(r) r.FileInfo_Size))
        Assert.Equal(IO.File.GetLastWriteTime(tool), ds.FileInfo(1).FileInfo_ModDate)
    End Sub

    <Fact>
    Public Sub RegistryReadsEachRootFormAndFlagsABadOne()
        UseRepository()
        ' HKCU is not among the hives that UseRepository empties, so a unique key is used and then
        ' removed in the Finally below.
        Dim user As String = "Software\Sosos" & Guid.NewGuid.ToString("N")
        Dim list As New StringCollection
        ' Each entry is the short root, the long root and the key path. The long root is stored as
        ' the value, so every read shows which hive it reached.
        For Each root In {({"HKLM", "HKEY_LOCAL_MACHINE", "Software\Sosos"}), ({"HKCR", "HKEY_CLASSES_ROOT", "Software\Sosos"}), ({"HKU", "HKEY_USERS", "Software\Sosos"}),
                          ({"HKCC", "HKEY_CURRENT_CONFIG", "Software\Sosos"}), ({"HKCU", "HKEY_CURRENT_USER", user})}
            ' Each pass adds two list entries, so list.Count \ 2 is the pass number: on the third
            ' pass Count is 4, giving index 2, Registry.Users.
            Dim hive As RegistryKey = {Registry.LocalMachine, Registry.ClassesRoot, Registry.Users, Registry.CurrentConfig, Registry.CurrentUser}(list.Count \ 2)
            Using k As RegistryKey = hive.CreateSubKey(root(2))
                k.SetValue("Name", root(1))
            End Using
            list.Add(root(0) & "\" & root(2) & "\Name")
            list.Add(root(1) & "\" & root(2) & "\Name")
        Next
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\Sosos\Sub")
            k.SetValue("Bin", New Byte() {&HA, &HFF}, RegistryValueKind.Binary)
            k.SetValue("Count", 42, RegistryValueKind.DWord)
        End Using
        list.Add("HKLM\Software\Sosos\Sub\Bin")
        list.Add("HKLM\Software\Sosos\Sub\Count")
        ' A missing value, a path without a key part and an unknown root are added last; only the
        ' unknown root is expected to give a row, the error row.
        list.Add("HKLM\Software\Sosos\Missing")
        list.Add("HKLM\Name")
        list.Add("HKXX\Software\Sosos\Name")
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        Try
            WithSetting("RegistryList", list, Sub() s.GetRegistry())
        Finally
            Registry.CurrentUser.DeleteSubKeyTree(user)
        End Try

        ' ToDictionary throws on a repeated key, so this also checks that each list entry gives at
        ' most one row key.
        Dim values = ds.Registry.Cast(Of SOSOSDataSet.RegistryRow).ToDictionary(Function(r) r.Registry_Key, Function(r) If(r.IsRegistry_ValueNull, Nothing, r.Registry_Value))
        ' Ten root forms, the binary and number values and the error row: no row for a missing
        ' value, for an entry without a key path, nor a value for the entry with a bad root.
        Assert.Equal(13, values.Count)
        For Each pair In {({"HKLM", "HKEY_LOCAL_MACHINE"}), ({"HKCR", "HKEY_CLASSES_ROOT"}), ({"HKU", "HKEY_USERS"}), ({"HKCC", "HKEY_CURRENT_CONFIG"})}
            Assert.Equal(pair(1), values(pair(0) & "\Software\Sosos\Name"))
            Assert.Equal(pair(1), values(pair(1) & "\Software\Sosos\Name"))
        Next
        Assert.Equal("HKEY_CURRENT_USER", values("HKCU\" & user & "\Name"))
        Assert.Equal("HKEY_CURRENT_USER", values("HKEY_CURRENT_USER\" & user & "\Name"))
        ' Binary values are expected as two upper-case hex digits per byte: {&HA, &HFF} gives
        ' "0AFF". A DWORD is expected as its decimal text.
        Assert.Equal("0AFF", values("HKLM\Software\Sosos\Sub\Bin"))
        Assert.Equal("42", values("HKLM\Software\Sosos\Sub\Count"))
        Assert.Null(values("Error: Badly formatted key 'HKXX\Software\Sosos\Name'"))
    End Sub
End Class
