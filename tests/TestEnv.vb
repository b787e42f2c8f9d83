Imports Microsoft.Win32

' The tests share the WMI repository variable, the "/w" drive link and the Mono registry folder,
' so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared set-up: a WMI repository of the test's own (read by the WMI stand-in from the folder in
''' SOSOS_WMI_REPOSITORY), a Windows folder that Snoop's paths reach ("/w\Windows", whose
''' SystemDrive "/w" is a link to a fresh folder; MONO_IOMAP=all resolves the backslashes), a clean
''' registry, and a Snoop on this computer made as fmMain makes it.
''' </summary>
Public Module TestEnv
    Public Const PCName As String = "TESTPC"
    Public Const MAC As String = "00:11:22:33:44:55"
    ''' <summary>The ID that Snoop gives every row of the test computer.</summary>
    Public Const ID As String = PCName & "/w" & MAC

    ''' <summary>The folder that "/w" stands for in the current test.</summary>
    Public Drive As String

    ''' <summary>
    ''' The computer every test starts from; a test adds the instances its section reads.
    ''' </summary>
    Public Function BaseInstances() As XElement()
        Return {
            <Win32_ComputerSystem><Name>TESTPC</Name><UserName>TESTPC\tester</UserName><DomainRole type="uint16">0</DomainRole></Win32_ComputerSystem>,
            <Win32_OperatingSystem><WindowsDirectory>/w\Windows</WindowsDirectory><Version>10.0.19045</Version><OSType type="uint16">18</OSType></Win32_OperatingSystem>,
            <Win32_NetworkAdapter><Index type="uint32">1</Index><Name>Test Ethernet</Name><Manufacturer>Test Networks</Manufacturer><MACAddress>00:11:22:33:44:55</MACAddress></Win32_NetworkAdapter>}
    End Function

    ''' <summary>
    ''' Starts a test: a fresh repository folder holding localhost.xml with the base computer (its
    ''' classes replaced by any given instance of the same class) plus the given instances, a fresh
    ''' "/w" drive with a Windows folder, and a registry with no keys in HKLM, HKU, HKCR or HKCC.
    ''' </summary>
    Public Function UseRepository(ParamArray instances() As XElement) As String
        ' Under Mono the test host does not read SOSOS.Tests.dll.config, so the settings are the
        ' defaults: point ErrorLog at the shipped file name, not at the default network share.
        Global.SOSOS.My.MySettings.Default("ErrorLog") = "SOSOS_Err.txt"
        Dim folder As String = Path.Combine(Path.GetTempPath(), "sosos-test-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        Dim given = instances.Select(Function(x) x.Name.LocalName).ToList
        Dim repo As New XElement("repository", BaseInstances.Where(Function(x) Not given.Contains(x.Name.LocalName)), instances)
        repo.Save(Path.Combine(folder, "localhost.xml"))
        Environment.SetEnvironmentVariable("SOSOS_WMI_REPOSITORY", folder)

        Drive = Path.Combine(folder, "drive")
        Directory.CreateDirectory(Path.Combine(Drive, "Windows"))
        Process.Start("ln", "-sfn " & Drive & " /w").WaitForExit()

        For Each hive As RegistryKey In {Registry.LocalMachine, Registry.Users, Registry.ClassesRoot, Registry.CurrentConfig}
            For Each name As String In hive.GetSubKeyNames
                hive.DeleteSubKeyTree(name)
            Next
        Next
        Return folder
    End Function

    ''' <summary>A Snoop on this computer over a new DataSet, after UseRepository.</summary>
    Public Function NewSnoop(ByRef ds As SOSOSDataSet) As Snoop
        ds = New SOSOSDataSet()
        Return New Snoop("", ds)
    End Function

    ''' <summary>Writes a file under the test's drive; the path is relative to "/w", with "\".</summary>
    Public Function WriteFile(relPath As String, content As Byte()) As String
        Dim full As String = Path.Combine(Drive, relPath.Replace("\"c, "/"c))
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        File.WriteAllBytes(full, content)
        Return full
    End Function

    ''' <summary>The error log file of the settings (relative to the working folder), emptied.</summary>
    Public Function ClearErrorLog() As String
        Dim log As String = Path.GetFullPath(Global.SOSOS.My.MySettings.Default.ErrorLog)
        If File.Exists(log) Then File.Delete(log)
        Return log
    End Function
End Module
