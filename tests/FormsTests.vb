Imports System.Windows.Forms
Imports Microsoft.Win32

' The main window, the About box and the settings editor, driven as the program builds them.
Public Class FormsTests

    ' TestEnv's computer and one program in the registry's uninstall list.
    Private Shared Sub ServeThisComputer()
        ' The uninstall entry written here is the program that the first test expects under the
        ' report's Software heading.
        UseRepository()
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall\FormsApp")
            k.SetValue("DisplayName", "Forms App")
            k.SetValue("DisplayVersion", "1.2")
        End Using
    End Sub

    ''' <summary>
    ''' Builds and shows the main window, sets the details checkbox before clicking Snoop, and
    ''' leaves the computer box empty, which Repository.Open reads as localhost. The caller disposes
    ''' of the returned form.
    ''' </summary>
    Private Shared Function SnoopThisComputer(ByVal Details As Boolean) As fmMain
        ServeThisComputer()
        Dim f As New fmMain
        f.Show()
        f.cbDetails.Checked = Details
        f.tbComputer.Text = ""
        f.btSnoop.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub SnoopShowsSummaryAndDetails()
        Using f As fmMain = SnoopThisComputer(True)
            Assert.Contains("PC_Name: TESTPC" & vbCrLf, f.tbReport.Text)
            Assert.Contains("UserName: tester" & vbCrLf, f.tbReport.Text)
            ' The pattern needs the Software heading on its own line, then a line that holds both
            ' the name and the version written by ServeThisComputer.
            Assert.Matches("\r\nSoftware\r\n[^\r]*Software: Forms App;[^\r]*Software_Version: 1\.2", f.tbReport.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DetailsOffShowsSummaryAlone()
        Using f As fmMain = SnoopThisComputer(False)
            Assert.Contains("PC_Name: TESTPC" & vbCrLf, f.tbReport.Text)
            Assert.DoesNotContain("Forms App", f.tbReport.Text)
            ' Unchecking details is also expected to be saved as the DefaultDoDetails setting, not
            ' only to shorten the report.
            Assert.False(SOSOS.My.MySettings.Default.DefaultDoDetails)
        End Using
    End Sub

    <Fact>
    Public Sub UnreachableComputerEndsInMessage()
        UseRepository()
        ' The log is cleared first, so the PCName line checked at the end can only come from this
        ' run.
        Dim log As String = ClearErrorLog()
        Using f As New fmMain
            f.Show()
            ' There is no NO-SUCH-PC.xml, so Repository.Open throws the COMException that WMI
            ' gives for an unreachable computer. The window is expected to turn it into a report
            ' message rather than fail.
            f.tbComputer.Text = "NO-SUCH-PC"
            f.btSnoop.PerformClick()
            Assert.StartsWith("Can't take the inventory of NO-SUCH-PC:", f.tbReport.Text)
        End Using
        Assert.Contains("PCName: NO-SUCH-PC", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub WallpaperWritesBitmapAndKeepsUsersWallpaper()
        ' A real 8 by 8 bitmap is made the user's wallpaper, so the test can show that the command
        ' leaves these registry values as they were.
        Dim picture As String = Path.Combine(Path.GetTempPath(), "sosos-forms-picture.bmp")
        Using b As New Drawing.Bitmap(8, 8)
            b.Save(picture, Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
            k.SetValue("Wallpaper", picture)
            k.SetValue("WallpaperStyle", "2")
            k.SetValue("TileWallpaper", "0")
        End Using
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        Dim made As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SOSOS.bmp")
        ' Deleting any earlier SOSOS.bmp means the size check below sees only a file written by
        ' this run.
        If File.Exists(made) Then File.Delete(made)

        Using f As fmMain = SnoopThisComputer(False)
            f.WallpaperToolStripMenuItem.PerformClick()
        End Using

        Using b As New Drawing.Bitmap(made)
            ' The written bitmap is expected to be the primary screen's size, not the 8 by 8
            ' source's.
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, b.Size)
        End Using
        Assert.Equal(picture, Registry.CurrentUser.OpenSubKey("Control Panel\Desktop").GetValue("Wallpaper"))
    End Sub

    <Fact>
    Public Sub HelpAboutShowsVersions()
        ' seen stays Nothing if no About box was open when the posted delegate ran, and then the
        ' final assertion fails.
        Dim seen As String = Nothing
        Using f As New fmMain
            f.Show()
            ' Runs inside the About box's modal loop.
            f.BeginInvoke(New MethodInvoker(Sub()
                                                For Each a As fmAbout In Application.OpenForms.OfType(Of fmAbout)()
                                                    seen = a.lbVersion.Text & "|" & a.lbFramework.Text
                                                    a.Close()
                                                Next
                                            End Sub))
            ' BeginInvoke only posts the delegate, so it runs once the About box's modal loop
            ' pumps messages. Closing the box there lets PerformClick return instead of blocking
            ' the test.
            f.AboutToolStripMenuItem.PerformClick()
        End Using
        Dim asm = GetType(fmAbout).Assembly
        Assert.Equal("Version: " & asm.GetName.Version.ToString & "|Framework: " & asm.ImageRuntimeVersion, seen)
    End Sub

    ' A copy of the shipped SOSOS.exe.config.
    Private Shared Function ConfigCopy() As String
        ' A GUID file name gives each test its own copy, so edits never reach the shipped file or
        ' another test's copy.
        Dim copy As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".config")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SOSOS.exe.config"), copy)
        Return copy
    End Function

    <Fact>
    Public Sub SettingsEditorWritesValuesThatReadBack()
        Dim cfg As String = ConfigCopy()
        Using f As New fmSettings
            f.Show()
            f.OpenConfig(cfg)
            ' Values for three settings are typed before a single save, so the editor must keep
            ' each edit when the selection moves on. The ampersand and angle brackets check that
            ' XML special characters survive the round trip.
            f.lbSettings.SelectedItem = "EventsByDay"
            f.tbValue.Text = "30"
            f.lbSettings.SelectedItem = "FileInfoList"
            ' The two lines are expected back joined by CRLF.
            f.tbValue.Lines = New String() {"\a.txt", "\b.txt"}
            f.lbSettings.SelectedItem = "Domain"
            f.tbValue.Text = "R&D <lab>"
            f.btSave.PerformClick()
        End Using
        Dim cx As New ConfigXML(cfg, "SOSOS")
        Assert.Equal("30", cx.GetValue(ConfigXML.Section.Application, "EventsByDay"))
        Assert.Equal("\a.txt" & vbCrLf & "\b.txt", cx.GetValue(ConfigXML.Section.Application, "FileInfoList"))
        Assert.Equal("R&D <lab>", cx.GetValue(ConfigXML.Section.Application, "Domain"))
    End Sub

    <Fact>
    Public Sub ConnectionStringIsStoredEncrypted()
        Dim cfg As String = ConfigCopy()
        ' The non-ASCII characters check that encryption and decryption keep the text exactly.
        Dim typed As String = "Server=db;Pwd=Grüße"
        Using f As New fmSettings
            f.Show()
            f.OpenConfig(cfg)
            f.lbSettings.SelectedItem = "ConnectionString"
            f.tbValue.Text = typed
            f.btSave.PerformClick()
            ' Saving a second, unrelated setting must leave the stored connection string intact,
            ' and reselecting it must still show the plain text as typed.
            f.lbSettings.SelectedItem = "Domain"
            f.tbValue.Text = "other.example"
            f.btSave.PerformClick()
            f.lbSettings.SelectedItem = "ConnectionString"
            Assert.Equal(typed, f.tbValue.Text)
        End Using
        Dim stored As String = New ConfigXML(cfg, "SOSOS").GetValue(ConfigXML.Section.Application, "ConnectionString")
        ' The stored value must not show the plain text, yet Crypt must decrypt it to exactly what
        ' was typed.
        Assert.DoesNotContain("Server", stored)
        Assert.Equal(typed, New Crypt().Decrypt(stored))
    End Sub

    <Fact>
    Public Sub ConfigOfAnotherAssemblyIsRefused()
        Dim cfg As String = ConfigCopy()
        Dim other As String = ConfigCopy()
        ' Renaming the settings section makes this copy belong to another assembly.
        File.WriteAllText(other, File.ReadAllText(other).Replace("SOSOS.My.MySettings", "Other.My.MySettings"))
        Using f As New fmSettings
            f.Show()
            f.OpenConfig(cfg)
            ' The foreign file is opened after a valid one and is expected to be refused with a
            ' status message.
            f.OpenConfig(other)
            Assert.Contains("configuration file is for Other", f.lbStatus.Text)
            ' The editor keeps the file it had.
            f.lbSettings.SelectedItem = "Domain"
            f.tbValue.Text = "kept.example"
            f.btSave.PerformClick()
        End Using
        Assert.Equal("kept.example", New ConfigXML(cfg, "SOSOS").GetValue(ConfigXML.Section.Application, "Domain"))
    End Sub
End Class
