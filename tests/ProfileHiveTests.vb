Imports Microsoft.Win32

' Snoop.GetProfiles and Snoop.Dispose over the native advapi32 calls of Misc: the profile owner
' from the SID of ProfileList, and the user hive that cannot be mounted without its NTUSER.DAT.
Public Class ProfileHiveTests

    ' A ProfileList entry for alice (S-1-5-21-7-8-9-1001, its binary SID in the SID value) whose
    ' profile folder exists.
    Private Shared Sub AddProfile()
        Dim sid As Byte() = {1, 5, 0, 0, 0, 0, 0, 5, 21, 0, 0, 0, 7, 0, 0, 0, 8, 0, 0, 0, 9, 0, 0, 0, &HE9, 3, 0, 0}
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList\S-1-5-21-7-8-9-1001")
            k.SetValue("Flags", 0, RegistryValueKind.DWord)
            k.SetValue("SID", sid, RegistryValueKind.Binary)
            k.SetValue("ProfileImagePath", "/w\Users\alice")
        End Using
        Directory.CreateDirectory(Path.Combine(Drive, "Users", "alice"))
    End Sub

    <Fact>
    Public Sub ProfileOwnerIsTheTextOfItsBinarySid()
        UseRepository()
        AddProfile()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)

        s.GetProfiles()

        Dim alice = ds.Profiles.Cast(Of SOSOSDataSet.ProfilesRow).Single(Function(r) r.Profile = "alice")
        Assert.Equal("S-1-5-21-7-8-9-1001", alice.Profile_Owner)
    End Sub

    <Fact>
    Public Sub UnmountableHiveKeepsProfileAndDisposeUnmountsNothing()
        UseRepository()
        AddProfile()
        Dim log As String = ClearErrorLog()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetProfiles()

        s.Dispose()

        ' alice and the default user have no NTUSER.DAT, so no hive is loaded; a hive taken as
        ' mounted would be unloaded by Dispose, and that fails and is logged.
        Assert.Equal({"alice", "Default User"}, ds.Profiles.Cast(Of SOSOSDataSet.ProfilesRow).Select(Function(r) r.Profile))
        Assert.False(File.Exists(log) AndAlso File.ReadAllText(log).Contains("Table: UnmountHives"))
    End Sub
End Class
