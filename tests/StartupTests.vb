Imports System.Text
Imports Microsoft.Win32

' Snoop.GetStartup over a profile's Startup folder, the profile found by Snoop.GetProfiles.
Public Class StartupTests

    ' A Shell Link (MS-SHLLINK) with only a LinkInfo: local base path "C:\Tools\" and common path
    ' suffix "tool.exe".
    Private Shared Function Shortcut() As Byte()
        ' Each Integer literal given to the BinaryWriter is written as a little-endian Int32 and
        ' 0L as an Int64, so the literal types set the field widths.
        Dim ms As New MemoryStream
        Dim w As New BinaryWriter(ms)
        ' The header adds up to its own 0x4C: 4 size bytes, the 16-byte CLSID, flags and
        ' attributes (8), three 8-byte times (24), size, icon and show command (12), and hotkey
        ' plus reserved (12), so 4 + 16 + 8 + 24 + 12 + 12 = 76.
        w.Write(&H4C) : w.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray)
        w.Write(&H2) : w.Write(&H20)                            ' LinkFlags HasLinkInfo, attributes
        w.Write(New Byte(23) {})                                ' creation, access, write times
        w.Write(0) : w.Write(0) : w.Write(1)                    ' size, icon, show command
        w.Write(0L) : w.Write(0)                                ' hotkey, reserved 1 to 3
        Dim volume As Byte() = {&H11, 0, 0, 0, 3, 0, 0, 0, 0, 0, 0, 0, &H10, 0, 0, 0, 0}
        Dim basePath As Byte() = Encoding.ASCII.GetBytes("C:\Tools\" & vbNullChar)
        Dim suffix As Byte() = Encoding.ASCII.GetBytes("tool.exe" & vbNullChar)
        ' LinkInfo: size, header size, flags VolumeIDAndLocalBasePath, then the offsets of the
        ' VolumeID, LocalBasePath, CommonNetworkRelativeLink (none) and CommonPathSuffix.
        w.Write(&H1C + volume.Length + basePath.Length + suffix.Length) : w.Write(&H1C) : w.Write(1)
        ' The LinkInfo header is seven Int32 fields, 28 bytes. With the 17-byte volume and the
        ' 10-byte base path, the offsets come to 28, 45 and 55, and the 9-byte suffix brings the
        ' total size to 64.
        w.Write(&H1C) : w.Write(&H1C + volume.Length) : w.Write(0) : w.Write(&H1C + volume.Length + basePath.Length)
        w.Write(volume) : w.Write(basePath) : w.Write(suffix)
        ' Only HasLinkInfo is set in LinkFlags, so no string data follows and this zero block
        ' comes straight after LinkInfo.
        w.Write(0)                                              ' extra data terminal block
        Return ms.ToArray
    End Function

    ' A ProfileList entry for alice whose profile folder is "/w\Documents and Settings\alice".
    Private Shared Sub AddProfile()
        Dim sid As Byte() = {1, 5, 0, 0, 0, 0, 0, 5, 21, 0, 0, 0, 7, 0, 0, 0, 8, 0, 0, 0, 9, 0, 0, 0, &HE9, 3, 0, 0}
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList\S-1-5-21-7-8-9-1001")
            k.SetValue("Flags", 0, RegistryValueKind.DWord)
            k.SetValue("SID", sid, RegistryValueKind.Binary)
            k.SetValue("ProfileImagePath", "/w\Documents and Settings\alice")
        End Using
        Directory.CreateDirectory(Path.Combine(Drive, "Documents and Settings", "alice"))
    End Sub

    <Fact>
    Public Sub StartupFolderGivesLinkTargetAndBatchFile()
        UseRepository()
        AddProfile()
        Dim startup As String = "Documents and Settings\alice\Start Menu\Programs\Startup\"
        WriteFile(startup & "Tool.lnk", Shortcut())
        ' The file is 11 bytes, nine for "@echo off" and two for the line break, which is what
        ' Size=11 below checks.
        Dim bat As String = WriteFile(startup & "run.bat", Encoding.ASCII.GetBytes("@echo off" & vbCrLf))
        ' desktop.ini sits in the same Startup folder but must not become a row, so only two rows
        ' are expected.
        WriteFile(startup & "desktop.ini", Encoding.ASCII.GetBytes("[.ShellClassInfo]" & vbCrLf))
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetProfiles()

        s.GetStartup()

        ' Sorting by name makes the assertions independent of the order in which GetStartup adds
        ' the rows.
        Dim rows = ds.Startup.Cast(Of SOSOSDataSet.StartupRow).OrderBy(Function(r) r.Startup_Name).ToList
        Assert.Equal(2, rows.Count)
        Assert.All(rows, Sub(r) Assert.Equal("alice", r.ID_Profile))
        Assert.All(rows, Sub(r) Assert.Equal("Users Startup", r.Startup_Location))
        Assert.Equal("run", rows(0).Startup_Name)
        Assert.Equal("run.bat, Size=11, ModDate=" & File.GetLastWriteTime(bat), rows(0).Startup_Path)
        Assert.Equal("Tool", rows(1).Startup_Name)
        ' The shortcut's row joins the LinkInfo base path to the common path suffix.
        Assert.Equal("C:\Tools\tool.exe", rows(1).Startup_Path)
    End Sub

    <Fact>
    Public Sub MountedDefaultUserHiveGivesTheMachineWideEntriesUntilDispose()
        UseRepository()
        AddProfile()
        ' The Default User hive file gives GetStartup a hive to mount, and that mounted hive is
        ' what brings in the machine-wide entries.
        WriteFile("Documents and Settings\Default User\NTUSER.DAT", {0})
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
            k.SetValue("Agent", "C:\Tools\agent.exe")
        End Using
        WriteFile("Documents and Settings\All Users\Start Menu\Programs\Startup\Tool.lnk", Shortcut())
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetProfiles()

        s.GetStartup()
        ' Dispose comes before the checks so that the last assertion can see the mounted Default
        ' User hive is gone from HKEY_USERS.
        s.Dispose()

        Dim rows = ds.Startup.Cast(Of SOSOSDataSet.StartupRow).Where(Function(r) r.ID_Profile = "Default User")
        Assert.Equal({"HKLM Run|Agent|C:\Tools\agent.exe", "Common Startup|Tool|C:\Tools\tool.exe"},
                     rows.Select(Function(r) String.Join("|", r.Startup_Location, r.Startup_Name, r.Startup_Path)))
        ' The name is compared without case because the registry may report subkey names in lower
        ' case.
        Assert.DoesNotContain("default user", Registry.Users.GetSubKeyNames, StringComparer.OrdinalIgnoreCase)
    End Sub
End Class
