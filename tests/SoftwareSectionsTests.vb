Imports System.Text
Imports Microsoft.Win32

' The software sections of Snoop (software, components, hotfixes, updates, install version,
' anti-virus, services, drivers, processes), each called as fmMain calls it.
Public Class SoftwareSectionsTests

    ' A version resource block (wLength, wValueLength, wType, key, value, children), each part
    ' aligned to 32 bits.
    Private Shared Function VerBlock(key As String, value As Byte(), valueLength As Integer, type As Integer, ParamArray children As Byte()()) As Byte()
        Dim ms As New MemoryStream
        Dim w As New BinaryWriter(ms)
        ' wValueLength counts characters for text blocks (type 1) and bytes for binary ones (type
        ' 0). That is why FileVersion passes text.Length \ 2, while the fixed info passes 52 and
        ' Translation passes 4.
        w.Write(0S) : w.Write(CShort(valueLength)) : w.Write(CShort(type))
        w.Write(Encoding.Unicode.GetBytes(key & vbNullChar))
        ' The value and each child are padded to a 4-byte boundary before being written, with no
        ' padding after the last part. Example: Translation has a 6-byte header and a 24-byte key,
        ' is padded from 30 to 32, and its 4-byte value ends it at 36, its wLength.
        For Each part As Byte() In {value}.Concat(children)
            Do While ms.Length Mod 4 <> 0 : w.Write(CByte(0)) : Loop
            w.Write(part)
        Next
        Dim b As Byte() = ms.ToArray
        ' wLength is written as 0 at first and patched here, once the size of the block with all
        ' its padded parts is known.
        BitConverter.GetBytes(CShort(b.Length)).CopyTo(b, 0)
        Return b
    End Function

    ' A PE32 file of one .rsrc section holding only a VS_VERSIONINFO (language 0409) whose
    ' FileVersion string is fileVersion.
    Private Shared Function VersionedFile(fileVersion As String) As Byte()
        ' Only the signature and structure version are set in the 52-byte VS_FIXEDFILEINFO, and
        ' its binary version numbers stay zero. So every version these tests assert has to come
        ' from the FileVersion string.
        Dim fixedInfo(51) As Byte
        BitConverter.GetBytes(&HFEEF04BDUI).CopyTo(fixedInfo, 0)
        BitConverter.GetBytes(&H10000).CopyTo(fixedInfo, 4)
        Dim text As Byte() = Encoding.Unicode.GetBytes(fileVersion & vbNullChar)
        ' The translation value &H4B00409 pairs language 0409 with code page 04B0, matching the
        ' "040904b0" string table key.
        Dim info As Byte() = VerBlock("VS_VERSION_INFO", fixedInfo, 52, 0,
            VerBlock("StringFileInfo", {}, 0, 1, VerBlock("040904b0", {}, 0, 1, VerBlock("FileVersion", text, text.Length \ 2, 1))),
            VerBlock("VarFileInfo", {}, 0, 1, VerBlock("Translation", BitConverter.GetBytes(&H4B00409), 4, 0)))
        Dim rsrc As New MemoryStream
        Dim r As New BinaryWriter(rsrc)
        ' Type, name and language directories of one entry each, then the data entry (RVA 0x1058).
        For Each entry As Integer() In {({16, &H80000018}), ({1, &H80000030}), ({&H409, &H48})}
            ' Each directory is 16 bytes (12 zero bytes, no named entries, one ID entry) plus an
            ' 8-byte entry, so the three sit at 0, &H18 and &H30. The high bit in &H80000018 and
            ' &H80000030 marks a subdirectory offset; the last entry, without that bit, points at
            ' the data entry at &H48. Type 16 is RT_VERSION.
            r.Write(New Byte(11) {}) : r.Write(CShort(0)) : r.Write(CShort(1)) : r.Write(entry(0)) : r.Write(entry(1))
        Next
        ' The data entry is 16 bytes, so the version info starts at section offset &H58; with the
        ' section at RVA &H1000, that is RVA &H1058.
        r.Write(&H1058) : r.Write(info.Length) : r.Write(0L) : r.Write(info)
        ' This unpadded length becomes the virtual size and the resource directory size, and,
        ' rounded up, the raw size.
        Dim size As Integer = CInt(rsrc.Length)
        Dim ms As New MemoryStream
        Dim w As New BinaryWriter(ms)
        ' The DOS header is "MZ" and 58 zero bytes, then e_lfanew at offset 60, which points to
        ' the PE header at &H40, right where the DOS header ends.
        w.Write(&H5A4DS) : w.Write(New Byte(57) {}) : w.Write(&H40)
        ' Next come the PE signature, the i386 machine, one section, 12 zero bytes for the time
        ' stamp and symbol table, a 224-byte optional header, and the characteristics word.
        w.Write(&H4550) : w.Write(&H14CS) : w.Write(1S) : w.Write(New Byte(11) {}) : w.Write(&HE0S) : w.Write(&H102S)
        ' Optional header: magic, sizes, entry point, bases, alignments, versions, image and
        ' header sizes, subsystem, stack and heap sizes, then 16 data directories (2 = resources).
        w.Write(&H10BS) : w.Write(New Byte(13) {}) : w.Write(0) : w.Write(&H1000) : w.Write(0) : w.Write(&H400000)
        w.Write(&H1000) : w.Write(&H200) : w.Write(4S) : w.Write(New Byte(5) {}) : w.Write(4S) : w.Write(0S) : w.Write(0)
        w.Write(&H2000) : w.Write(&H200) : w.Write(0) : w.Write(2S) : w.Write(0S)
        w.Write(&H100000) : w.Write(&H1000) : w.Write(&H100000) : w.Write(&H1000) : w.Write(0) : w.Write(16)
        ' After 16 zero bytes for the export and import directories, entry 2 is the resource
        ' directory at RVA &H1000 with the section's size; 104 zero bytes fill the other 13
        ' entries.
        w.Write(0L) : w.Write(0L) : w.Write(&H1000) : w.Write(size) : w.Write(New Byte(103) {})
        w.Write(Encoding.ASCII.GetBytes(".rsrc" & New String(vbNullChar, 3)))
        ' The section header holds the virtual size and address, and the raw size rounded up to
        ' the &H200 file alignment. Then come raw data at file offset &H200, 12 zero relocation
        ' and line-number bytes, and readable initialized-data flags. Example: a &H2A3-byte
        ' section gets a raw size of &H400.
        w.Write(size) : w.Write(&H1000) : w.Write((size + &H1FF) And Not &H1FF) : w.Write(&H200) : w.Write(New Byte(11) {}) : w.Write(&H40000040)
        ' Pads the headers to &H200 so the raw data begins at the PointerToRawData written above;
        ' New Byte(n - 1) gives n bytes.
        w.Write(New Byte(&H200 - ms.Length - 1) {})
        ' Pads the raw data to its rounded size, so the file ends where SizeOfRawData says.
        w.Write(rsrc.ToArray) : w.Write(New Byte(((size + &H1FF) And Not &H1FF) - size - 1) {})
        Return ms.ToArray
    End Function


    ' Makes a key under root with the given name/value pairs ("" names the default value).
    Private Shared Sub SetKey(root As RegistryKey, path As String, ParamArray nameValues() As Object)
        Using k As RegistryKey = root.CreateSubKey(path)
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                ' SetValue picks the registry kind from the value's type: Integer becomes a DWORD,
                ' String a string, and Byte() binary. Names and values must come in pairs, or
                ' nameValues(i + 1) is out of range.
                k.SetValue(CStr(nameValues(i)), nameValues(i + 1))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SoftwareFromUninstallKeys()
        UseRepository()
        Const U As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\"
        ' Beta has no DisplayVersion, so its version is built from VersionMajor and VersionMinor
        ' as "2.5", and its InstallDate is parsed as yyyyMMdd.
        SetKey(Registry.LocalMachine, U & "Beta", "DisplayName", "Beta App", "VersionMajor", 2, "VersionMinor", 5, "Publisher", "Beta Corp", "InstallDate", "20071115", "InstallSource", "/w\src\")
        ' "2007x115" cannot be parsed, and Alpha2 has no date at all, so the surviving Alpha Tool
        ' row has a null install date.
        SetKey(Registry.LocalMachine, U & "Alpha", "DisplayName", "Alpha Tool", "VersionMajor", 1, "VersionMinor", 0, "DisplayVersion", "1.2.3", "InstallDate", "2007x115")
        ' Alpha2 shares Alpha's DisplayName, so only one Alpha Tool row survives. Either key may
        ' be the one kept, so the version check accepts either DisplayVersion, never Alpha's
        ' major/minor 1.0.
        SetKey(Registry.LocalMachine, U & "Alpha2", "DisplayName", "Alpha Tool", "DisplayVersion", "9.9")
        ' A key without DisplayName gives no row.
        SetKey(Registry.LocalMachine, U & "NoName", "UninstallString", "x.exe")
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetSoftware()

        Assert.Equal({"Alpha Tool", "Beta App"}, ds.Software.Cast(Of SOSOSDataSet.SoftwareRow).Select(Function(r) r.Software))
        Dim alpha = ds.Software(0), beta = ds.Software(1)
        Assert.Equal(ID, beta.ID_Software)
        Assert.Equal("2.5", beta.Software_Version)
        Assert.Equal("Beta Corp", beta.Software_Vendor)
        Assert.Equal(New Date(2007, 11, 15), beta.Software_InstallDate)
        Assert.Equal("/w\src\", beta.Software_InstallSrc)
        Assert.True(alpha.Software_Version = "1.2.3" Or alpha.Software_Version = "9.9")
        Assert.True(alpha.IsSoftware_InstallDateNull)
    End Sub

    <Fact>
    Public Sub ComponentsFromActiveSetupAndMdac()
        UseRepository()
        Const C As String = "SOFTWARE\Microsoft\Active Setup\Installed Components\"
        ' The default value gives Component, ComponentID gives Component_Name, and the
        ' comma-separated Version is printed with dots.
        SetKey(Registry.LocalMachine, C & "{A}", "", "Windows Media Player", "ComponentID", "MobileOptionPack", "Version", "6,0,2900,0")
        ' With no default value, Component falls back to ComponentID. A binary Version is printed
        ' as hex bytes, so {1, &HAB} becomes "01AB".
        SetKey(Registry.LocalMachine, C & "{B}", "ComponentID", "KB891781", "Version", New Byte() {1, &HAB})
        ' This key has neither a name nor an ID, so it gives no row.
        SetKey(Registry.LocalMachine, C & "{C}", "IsInstalled", 1)
        ' The MDAC row takes this DLL's FileVersion with everything from the first space dropped,
        ' "2.81.1117.0".
        WriteFile("Program Files\Common Files\System\msadc\msadco.dll", VersionedFile("2.81.1117.0 (xpsp_sp2_rtm.040803-2158)"))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetComponents()

        Dim rows = ds.Components.Cast(Of SOSOSDataSet.ComponentsRow).ToList
        Assert.Equal({"KB891781", "Microsoft Data Access Components", "Windows Media Player"}, rows.Select(Function(r) r.Component))
        ' Rows and their IDs run in Component order, so {B}'s row comes first although {A} was
        ' written before it.
        Assert.Equal({0, 1, 2}, rows.Select(Function(r) r.Component_ID))
        Assert.Equal({"KB891781", "MDAC", "MobileOptionPack"}, rows.Select(Function(r) r.Component_Name))
        Assert.Equal({"01AB", "2.81.1117.0", "6.0.2900.0"}, rows.Select(Function(r) r.Component_Version))
    End Sub

    <Fact>
    Public Sub SoftwareSummaryGivesOfficeAndIEVersionsAndHotfixes()
        UseRepository()
        ' WINWORD.EXE's path is this DefaultIcon value with the ",1" icon index removed.
        SetKey(Registry.ClassesRoot, "CLSID\{00020900-0000-0000-C000-000000000046}\DefaultIcon", "", "/w\Office\WINWORD.EXE,1")
        WriteFile("Office\WINWORD.EXE", VersionedFile("11.0.8169.0"))
        ' ONENOTE.EXE is found the same way, through odcnewfile.
        SetKey(Registry.ClassesRoot, "odcnewfile\DefaultIcon", "", "/w\Office\ONENOTE.EXE,0")
        WriteFile("Office\ONENOTE.EXE", VersionedFile("11.0.8173.0"))
        SetKey(Registry.ClassesRoot, "CLSID\{25336920-03F9-11CF-8FD0-00AA00686F13}\DefaultIcon", "", "/w\IE\iexplore.exe,-7")
        WriteFile("IE\iexplore.exe", VersionedFile("6.00.2900.2180 (xpsp_sp2_rtm.040803-2158)"))
        SetKey(Registry.LocalMachine, "SOFTWARE\Microsoft\Active Setup\Installed Components\{B}", "", "Update Rollup", "ComponentID", "KB891781")
        Const U As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\"
        SetKey(Registry.LocalMachine, U & "A", "DisplayName", "Security Update for Windows XP (KB123456)")
        SetKey(Registry.LocalMachine, U & "B", "DisplayName", "Windows Hotfix KB654321 Q123456")
        SetKey(Registry.LocalMachine, U & "C", "DisplayName", "Alpha Tool")
        SetKey(Registry.LocalMachine, U & "D", "DisplayName", "Quillpad Hotfix Q900555")
        SetKey(Registry.LocalMachine, U & "E", "DisplayName", "KBase Update KB765432")
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        ' GetComponents and GetSoftware run first; the component and display names they load are
        ' the hotfix sources seen in the QFE asserts.
        s.GetComponents()
        s.GetSoftware()

        s.GetSoftwareSummary()

        ' Major version 11 comes out as WINWORD.EXE's major, its build, then ONENOTE.EXE's build:
        ' 11.0.8169.0 and 11.0.8173.0 give "11.8169.8173".
        Assert.Equal("11.8169.8173", ds.SOS(0).MSOffice_Version)
        ' This is iexplore.exe's FileVersion up to its first space.
        Assert.Equal("6.00.2900.2180", ds.SOS(0).IE_Version)
        ' KB or Q followed by digits in a name becomes a hotfix, and the rows are sorted by
        ' number. "KBase" is not taken, "Alpha Tool" gives nothing, and the name holding both
        ' KB654321 and Q123456 yields only Q123456. KB891781 comes from the component key, with
        ' its default value as the description.
        Assert.Equal({"KB123456", "KB765432", "KB891781", "Q123456", "Q900555"}, ds.QFE.Cast(Of SOSOSDataSet.QFERow).Select(Function(r) r.QFE))
        Assert.Equal({"Security Update for Windows XP (KB123456)", "KBase Update KB765432", "Update Rollup", "Windows Hotfix KB654321 Q123456", "Quillpad Hotfix Q900555"}, ds.QFE.Cast(Of SOSOSDataSet.QFERow).Select(Function(r) r.QFE_Description))
        Assert.All(ds.QFE.Cast(Of SOSOSDataSet.QFERow), Sub(r) Assert.Equal("HotFix", r.QFE_Category))
    End Sub

    <Fact>
    Public Sub OfficeBefore10TakesTheSharedDllVersion()
        UseRepository()
        ' The code lower-cases Word's path; Mono's file names, unlike Windows', keep their case.
        SetKey(Registry.ClassesRoot, "CLSID\{00020900-0000-0000-C000-000000000046}\DefaultIcon", "", "/w\office\winword.exe,1")
        WriteFile("office\winword.exe", VersionedFile("9.0.2720"))
        WriteFile("office\mso9.dll", VersionedFile("9.0.0.6926"))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetSoftwareSummary()

        ' WINWORD.EXE's major version is 9, and the Office version comes from mso9.dll in the same
        ' folder rather than "9.0.2720".
        Assert.Equal("9.0.0.6926", ds.SOS(0).MSOffice_Version)
    End Sub

    <Fact>
    Public Sub QfeFromEveryUpdateKeyAndLastHotfixIntoAutoUpdate()
        UseRepository()
        Dim hklm As RegistryKey = Registry.LocalMachine
        ' The category is the key above the service pack key, "Windows XP". InstalledDate
        ' "4/15/2008" is read month first.
        SetKey(hklm, "SOFTWARE\Microsoft\Updates\Windows XP\SP3\KB111111", "Description", "Security Update", "BuildDate", "1/1/2008", "InstalledDate", "4/15/2008")
        ' The values sit on a Filelist subkey, yet the row is named KB222222 and takes that
        ' Description.
        SetKey(hklm, "SOFTWARE\Microsoft\Updates\Windows XP\SP3\KB222222\Filelist", "Description", "Listed fix")
        ' Under Setup\Updates the category is the key above the hotfix, UPD9x, and the description
        ' is its default value.
        SetKey(hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Setup\Updates\UPD9x\Q333333", "", "Win98 fix")
        ' Under the HotFix key, Comments gives the description; Q444445 below has none, so its own
        ' name is used.
        SetKey(hklm, "SOFTWARE\Microsoft\Windows NT\CurrentVersion\HotFix\Q444444", "Comments", "NT fix")
        SetKey(hklm, "SOFTWARE\Microsoft\Windows NT\CurrentVersion\HotFix\Q444445", "Installed", 1)
        Const P As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products\"
        ' The DisplayName under InstallProperties names the product and becomes the category of
        ' its patches.
        SetKey(hklm, P & "PROD1\InstallProperties", "DisplayName", "Office 2003")
        ' Installed "20080420" is read as yyyyMMdd.
        SetKey(hklm, P & "PROD1\Patches\P1", "DisplayName", "Update for Office 2003 (KB555555)", "Installed", "20080420")
        ' This name has no KB or Q number, so it gives no row.
        SetKey(hklm, P & "PROD1\Patches\P2", "DisplayName", "Service Pack 3")
        ' PROD2 has no InstallProperties, so its key name becomes the category.
        SetKey(hklm, P & "PROD2\Patches\P3", "DisplayName", "Fix (Q666666)")
        ' The value name's leading digits become KB777777, with category HotFix and, from the key
        ' name, the description "Windows Vista".
        SetKey(hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Component Based Servicing\ComponentDetect\x86_Windows Vista_6.0", "777777~31bf3856ad364e35~x86~~6.0.1.0", 1)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        ' GetAutoUpdate runs before GetQFE, and the AutoUpdate row it leaves is the one whose
        ' last-hotfix fields are checked at the end.
        s.GetAutoUpdate()

        ' The dates are read as en-US ones on a German system too.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            s.GetQFE()
        Finally
            ' Finally restores the thread's culture even if GetQFE throws, so de-DE does not carry
            ' over to later code on this thread.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try

        ' Mono's registry gives key names back in lower case, so names taken from keys compare
        ' ignoring case.
        Dim rows = ds.QFE.Cast(Of SOSOSDataSet.QFERow).OrderBy(Function(r) r.QFE.ToUpper).Select(Function(r) String.Join("|", r.QFE, r.QFE_Category,
            If(r.IsQFE_DescriptionNull, "", r.QFE_Description), If(r.IsQFE_InstallDateNull, "", r.QFE_InstallDate.ToString("yyyy-MM-dd"))))
        ' Each expected line is number|category|description|date, one for each source above,
        ' sorted case-insensitively by number.
        Assert.Equal(String.Join(vbLf, {
            "KB111111|Windows XP|Security Update|2008-04-15",
            "KB222222|Windows XP|Listed fix|",
            "KB555555|Office 2003|Update for Office 2003 (KB555555)|2008-04-20",
            "KB777777|HotFix|Windows Vista|",
            "Q333333|UPD9x|Win98 fix|",
            "Q444444|HotFix|NT fix|",
            "Q444445|HotFix|Q444445|",
            "Q666666|PROD2|Fix (Q666666)|"}), String.Join(vbLf, rows), ignoreCase:=True)
        ' Of the two dated hotfixes, KB555555 (2008-04-20) is later than KB111111 (2008-04-15),
        ' and it is the one recorded.
        Assert.Equal("KB555555", ds.AutoUpdate(0).AutoUpdate_LastQFE)
        Assert.Equal(New Date(2008, 4, 20), ds.AutoUpdate(0).AutoUpdate_LastQFEDate)
    End Sub

    <Fact>
    Public Sub AutoUpdateFromPolicyAndReportingLog()
        UseRepository()
        ' NoAutoUpdate 0 gives Enabled and UseWUServer 1 gives UseSUS. The policy's AUOptions 4,
        ' "Auto Install", wins over the 2 set under CurrentVersion.
        SetKey(Registry.LocalMachine, "SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU", "NoAutoUpdate", 0, "UseWUServer", 1, "AUOptions", 4)
        SetKey(Registry.LocalMachine, "SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate", "WUServer", "HTTP://somewsus.somedomain.com")
        ' NextRun comes from LastWaitTimeout here.
        SetKey(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\WindowsUpdate\Auto Update", "AUOptions", 2, "LastWaitTimeout", "2008-04-15 03:00:00")
        Dim g As String = "{11111111-2222-3333-4444-555555555555}", z As String = "{00000000-0000-0000-0000-000000000000}"
        ' Of the five lines, only the third, a failed Content Download with 147 in its fifth
        ' field, becomes the state. The others differ from it in event number, field position,
        ' update id or field count.
        WriteFile("Windows\SoftwareDistribution\ReportingEvents.log", Encoding.UTF8.GetBytes(String.Join(vbCrLf, {
            String.Join(vbTab, {"a", "b", "c", "147", "e", g, "g", "h", "Success", "Content Install", "Installed", "l"}),
            String.Join(vbTab, {"a", "b", "c", "d", "148", "f", g, "h", "i", "Failure", "Content Download", "Skipped", "m"}),
            String.Join(vbTab, {"a", "b", "c", "d", "147", "f", g, "h", "i", "Failure", "Content Download", "Download failed", "m"}),
            String.Join(vbTab, {"a", "b", "c", "147", "e", z, "g", "h", "Success", "Agent", "Zero id", "l"}),
            "short line"})))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetAutoUpdate()

        Dim au = ds.AutoUpdate.Cast(Of SOSOSDataSet.AutoUpdateRow).Single
        Assert.True(au.AutoUpdate_Enabled)
        Assert.True(au.AutoUpdate_UseSUS)
        Assert.Equal("Auto Install", au.AutoUpdate_Options)
        Assert.Equal("HTTP://somewsus.somedomain.com", au.AutoUpdate_Server)
        Assert.Equal("Failure, Content Download, Download failed", au.AutoUpdate_State)
        Assert.Equal(New Date(2008, 4, 15, 3, 0, 0), au.AutoUpdate_NextRun)
        ' The summary flag is set in both tests with policy keys and clear in the test without
        ' them.
        Assert.True(ds.SOS(0).AutoUpdate)
    End Sub

    <Fact>
    Public Sub AutoUpdatePolicyOptionPastTheListKeepsTheRowAndFlag()
        UseRepository()
        ' AUOptions 5 is past the list of option names, so Options stays null while the row and
        ' the summary flag are still set.
        SetKey(Registry.LocalMachine, "SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU", "UseWUServer", 1, "AUOptions", 5)
        SetKey(Registry.LocalMachine, "SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate", "WUServer", "http://SomeWSUS.SomeDomain.com")
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetAutoUpdate()

        Dim au = ds.AutoUpdate.Cast(Of SOSOSDataSet.AutoUpdateRow).Single
        Assert.True(au.IsAutoUpdate_OptionsNull)
        Assert.True(au.IsAutoUpdate_LastQFENull)
        Assert.True(ds.SOS(0).AutoUpdate)
    End Sub

    <Fact>
    Public Sub AutoUpdateWithoutPolicyFallsBackToCurrentVersion()
        UseRepository()
        ' With no policy, AUOptions 3 reads as Download and AUState 8 as Reboot Pending. "never"
        ' cannot be parsed, so NextRun comes from NextDetectionTime, and UseSUS stays false.
        SetKey(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\WindowsUpdate\Auto Update", "AUOptions", 3, "AUState", 8, "LastWaitTimeout", "never", "NextDetectionTime", "2008-05-01 10:30:00")
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetAutoUpdate()

        Dim au = ds.AutoUpdate.Cast(Of SOSOSDataSet.AutoUpdateRow).Single
        Assert.True(au.AutoUpdate_Enabled)
        Assert.False(au.AutoUpdate_UseSUS)
        Assert.Equal("Download", au.AutoUpdate_Options)
        Assert.Equal("Reboot Pending", au.AutoUpdate_State)
        Assert.Equal(New Date(2008, 5, 1, 10, 30, 0), au.AutoUpdate_NextRun)
        Assert.False(ds.SOS(0).AutoUpdate)
    End Sub

    <Fact>
    Public Sub InstallVerTakesLastUnindentedLineOfVersionFile()
        UseRepository()
        ' Indented, blank and tab-led lines are passed over, so the last line taken is "V2.1",
        ' tab, "build 7", which comes out as "v2.1 - build 7".
        WriteFile("utils\revision.txt", Encoding.ASCII.GetBytes(String.Join(vbCrLf, {"V1.0" & vbTab & "first", "   indented", "V2.1" & vbTab & "build 7", "", vbTab & "note"})))
        Dim settings = Global.SOSOS.My.MySettings.Default
        ' MySettings.Default is shared by all tests, so VersionFile is pointed at the test file
        ' and put back in Finally.
        Dim old As String = settings.VersionFile
        Try
            settings.Item("VersionFile") = "C:\utils\revision.txt"
            Dim ds As SOSOSDataSet = Nothing
            Dim s As Snoop = NewSnoop(ds)

            s.GetInstallVer()

            Assert.Equal("v2.1 - build 7", ds.SOS(0).Install_Rev)
            ' Install_Date is the creation time of the Windows folder.
            Assert.Equal(Directory.GetCreationTime(Path.Combine(Drive, "Windows")), ds.SOS(0).Install_Date)
        Finally
            settings.Item("VersionFile") = old
        End Try
    End Sub

    <Fact>
    Public Sub VirusLogGivesDetectionsRestoresAndTamperAttempts()
        UseRepository()
        Dim where As String = "/w\Documents and Settings\alice\Local Settings\Temporary Internet Files\Content.IE5\eicar.com"
        ' Builds a 14-field line: time, type, three fillers, user, name, location, two fillers,
        ' action, two fillers and text.
        Dim line = Function(time As String, type As String, name As String, action As String, text As String) _
            String.Join(",", {time, type, "2", "3", "4", "alice", name, where, "8", "9", action, "11", "12", text})
        ' The time is six hex bytes: years since 1970, zero-based month, day, hour, minute and
        ' second. "220308090502" is 34, 3, 8, 9, 5, 2, read as 2004-04-08 09:05:02.
        WriteFile("Program Files\NAV\logs\04080000.log", Encoding.ASCII.GetBytes(String.Join(vbCrLf, {
            line("220308090502", "5", "EICAR Test String", "1", ""),
            line("220308090503", "45", "x", "0", "Tamper: rtvscan.exe"),
            line("220308090504", "14", "x", "0", "Restored err=0"),
            line("220308090505", "14", "x", "0", "Restored"),
            line("220308090506", "2", "x", "0", ""),
            line("220308090507", "5", "Other", "9", ""),
            "220308090508,5,2,3,4,alice,Short,where,8,9,3",
            "a,b,c"})))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetVirus()

        Dim rows = ds.Virus.Cast(Of SOSOSDataSet.VirusRow).ToList
        ' Type 5 lines and the type 45 line become rows, type 2 gives none, and of the type 14
        ' lines only "Restored err=0" gives a row, with no action. Action 1 reads as Quarantined,
        ' 3 as Deleted and 9 as Unknown, and the tamper row's text becomes its name. The 11-field
        ' line still counts; "a,b,c" gives nothing.
        Assert.Equal({0, 1, 2, 3, 4}, rows.Select(Function(r) r.Virus_ID))
        Assert.Equal({"EICAR Test String", "Tamper: rtvscan.exe", "Restored err=0", "Other", "Short"}, rows.Select(Function(r) r.Virus_Name))
        Assert.Equal({"Quarantined", "Tamper Attempt", Nothing, "Unknown", "Deleted"}, rows.Select(Function(r) If(r.IsVirus_ActionNull, Nothing, r.Virus_Action)))
        Assert.Equal(New Date(2004, 4, 8, 9, 5, 2), rows(0).Virus_Date)
        Assert.Equal("alice", rows(0).Virus_User)
        Assert.Equal(where, rows(0).Virus_Location)
    End Sub

    <Fact>
    Public Sub VirusKeepsOneErrorRowWhenSeveralLogsFailAndReadsTheOthers()
        UseRepository()
        ' Action X makes a log fail. a.log and b.log both fail but leave a single error row with
        ' ID -1, and c.log is still read, its row taking ID 0.
        Dim bad As Byte() = Encoding.ASCII.GetBytes("220308090502,5,2,3,4,alice,Bad,where,8,9,X,11,12,")
        WriteFile("Program Files\NAV\logs\a.log", bad)
        WriteFile("Program Files\NAV\logs\b.log", bad)
        WriteFile("Program Files\NAV\logs\c.log", Encoding.ASCII.GetBytes("220308090502,5,2,3,4,alice,Good,where,8,9,3,11,12,"))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetVirus()

        Dim rows = ds.Virus.Cast(Of SOSOSDataSet.VirusRow).OrderBy(Function(r) r.Virus_ID).ToList
        Assert.Equal({-1, 0}, rows.Select(Function(r) r.Virus_ID))
        Assert.StartsWith("Error: ", rows(0).Virus_Name)
        Assert.Equal("Good", rows(1).Virus_Name)
    End Sub

    <Fact>
    Public Sub VirusWithoutLogFolderGivesErrorRow()
        UseRepository()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetVirus()

        ' With no log folder under the drive, the error row is the only row.
        Assert.Equal("Error: Can't locate log directory", ds.Virus.Cast(Of SOSOSDataSet.VirusRow).Single.Virus_Name)
        Assert.Equal(-1, ds.Virus.Cast(Of SOSOSDataSet.VirusRow).Single.Virus_ID)
    End Sub

    <Fact>
    Public Sub VirusSummaryGivesVersionDefinitionsAndLastScan()
        UseRepository()
        ' vpc32.exe's FileVersion gives the version.
        WriteFile("Program Files\Symantec Antivirus\vpc32.exe", VersionedFile("10.1.5.5000"))
        ' Definition folders are named yyyyMMdd.nnn, and the latest date, 2004-03-15, wins even
        ' though it is not created last; the Incoming folder adds no date.
        For Each defs As String In {"20040301.002", "20040315.017", "20040310.003", "20040312.017"}
            Directory.CreateDirectory(Path.Combine(Drive, "Program Files/Common Files/Symantec Shared/VirusDefs", defs))
        Next
        Directory.CreateDirectory(Path.Combine(Drive, "Program Files/Common Files/Symantec Shared/VirusDefs/Incoming"))
        ' TimeOfLastScan holds years since 1970, zero-based month, day, hour, minute and second,
        ' so {34, 2, 15, 9, 5, 0} is 2004-03-15 09:05:00.
        SetKey(Registry.LocalMachine, "SOFTWARE\Intel\LANDesk\VirusProtect6\CurrentVersion", "TimeOfLastScan", New Byte() {34, 2, 15, 9, 5, 0})
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetVirus()

        s.GetVirusSummary()

        Assert.Equal("10.1.5.5000", ds.SOS(0).Virus_Version)
        Assert.Equal(New Date(2004, 3, 15), ds.SOS(0).Virus_Defs)
        Assert.Equal(New Date(2004, 3, 15, 9, 5, 0), ds.SOS(0).Virus_Scan)
    End Sub

    <Fact>
    Public Sub ServicesListedUntilOneLacksItsState()
        ' Spooler is complete, Dhcp lacks PathName and gets a null path, and Broken lacks State,
        ' which puts an error row in third place.
        UseRepository(
            <Win32_Service><Name>Spooler</Name><PathName>C:\Windows\System32\spoolsv.exe</PathName><State>Running</State><StartMode>Auto</StartMode></Win32_Service>,
            <Win32_Service><Name>Dhcp</Name><State>Stopped</State><StartMode>Manual</StartMode></Win32_Service>,
            <Win32_Service><Name>Broken</Name><StartMode>Manual</StartMode></Win32_Service>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetServices()

        Dim rows = ds.Services.Cast(Of SOSOSDataSet.ServicesRow).ToList
        Assert.Equal(3, rows.Count)
        Assert.Equal({"Spooler", "C:\Windows\System32\spoolsv.exe", "Running", "Auto"}, {rows(0).Service, rows(0).Service_Path, rows(0).Service_Status, rows(0).Service_StartType})
        Assert.Equal({"Dhcp", "Stopped", "Manual"}, {rows(1).Service, rows(1).Service_Status, rows(1).Service_StartType})
        Assert.True(rows(1).IsService_PathNull)
        Assert.StartsWith("Error: ", rows(2).Service)
    End Sub

    <Fact>
    Public Sub SystemDriversListedUntilOneLacksItsDescription()
        ' Beep lacks PathName and gets a null path; Broken lacks Description, so the third row is
        ' an error.
        UseRepository(
            <Win32_SystemDriver><Name>atapi</Name><Description>Standard IDE/ESDI Hard Disk Controller</Description><PathName>C:\Windows\system32\drivers\atapi.sys</PathName><ServiceType>Kernel Driver</ServiceType><StartMode>Boot</StartMode></Win32_SystemDriver>,
            <Win32_SystemDriver><Name>Beep</Name><Description>Beep</Description><ServiceType>Kernel Driver</ServiceType><StartMode>System</StartMode></Win32_SystemDriver>,
            <Win32_SystemDriver><Name>Broken</Name><ServiceType>Kernel Driver</ServiceType><StartMode>System</StartMode></Win32_SystemDriver>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetSystemDrivers()

        Dim rows = ds.SystemDrivers.Cast(Of SOSOSDataSet.SystemDriversRow).ToList
        Assert.Equal(3, rows.Count)
        Assert.Equal({"atapi", "Standard IDE/ESDI Hard Disk Controller", "C:\Windows\system32\drivers\atapi.sys", "Kernel Driver", "Boot"},
                     {rows(0).Driver_Name, rows(0).Driver_Description, rows(0).Driver_Path, rows(0).Driver_Type, rows(0).Driver_StartMode})
        Assert.True(rows(1).IsDriver_PathNull)
        Assert.Equal("System", rows(1).Driver_StartMode)
        Assert.StartsWith("Error: ", rows(2).Driver_Name)
    End Sub

    <Fact>
    Public Sub ProcessesWithOwnerAndMemoryInKB()
        ' GetOwner returning 0 supplies the user alice, and the domain does not appear in
        ' Process_Owner; returning 2 leaves the owner null.
        UseRepository(
            <Win32_Process><ProcessId type="uint32">2468</ProcessId><Description>explorer.exe</Description><ExecutablePath>C:\Windows\explorer.exe</ExecutablePath><WorkingSetSize type="uint64">2560</WorkingSetSize>
                <method name="GetOwner"><ReturnValue type="uint32">0</ReturnValue><User>alice</User><Domain>TESTPC</Domain></method></Win32_Process>,
            <Win32_Process><ProcessId type="uint32">4</ProcessId><Description>System</Description><WorkingSetSize type="uint64">1536</WorkingSetSize>
                <method name="GetOwner"><ReturnValue type="uint32">2</ReturnValue></method></Win32_Process>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetProcesses()

        Dim rows = ds.Processes.Cast(Of SOSOSDataSet.ProcessesRow).ToList
        ' Rows come out by process ID, 4 before 2468, though the repository lists 2468 first.
        Assert.Equal({4, 2468}, rows.Select(Function(r) r.ProcessID))
        Assert.Equal({"System", "explorer.exe"}, rows.Select(Function(r) r.Process))
        ' The working set goes from bytes to KB with halves rounded to even: 2560 is 2.5 and 1536
        ' is 1.5, and both give 2.
        Assert.Equal({2, 2}, rows.Select(Function(r) r.Process_Memory))
        Assert.True(rows(0).IsProcess_OwnerNull)
        Assert.True(rows(0).IsProcess_PathNull)
        Assert.Equal("alice", rows(1).Process_Owner)
        Assert.Equal("C:\Windows\explorer.exe", rows(1).Process_Path)
    End Sub
End Class
