Imports Microsoft.Win32

' Snoop's hardware sections (modem, ports, printers, devices, disks, drives, network adapters and
' their configuration) over a WMI repository of the test's own, called in fmMain's order, and the
' rules Misc.Format_IP and Misc.ConvUNC.
Public Class HardwareSectionsTests

    <Fact>
    Public Sub ModemSkipsNullModemAndTypesUsbByDeviceID()
        ' There are three modems: an internal one, one whose DeviceID starts with USB, and a
        ' null-modem cable. The expected rows keep the first two, take each ID from Index, and
        ' show the USB modem's type as USB instead of its DeviceType.
        UseRepository(
            <Win32_POTSModem><DeviceID>PCI\VEN_1AC3&amp;DEV_2F00\4&amp;1E2F</DeviceID><Index type="uint32">3</Index><Description>Acme 56K Modem</Description><DeviceType>Internal Modem</DeviceType><AttachedTo>COM3</AttachedTo></Win32_POTSModem>,
            <Win32_POTSModem><DeviceID>USB\VID_1AC3&amp;PID_0001\5&amp;1</DeviceID><Index type="uint32">5</Index><Description>Acme USB Modem</Description><DeviceType>External Modem</DeviceType><AttachedTo>COM4</AttachedTo></Win32_POTSModem>,
            <Win32_POTSModem><DeviceID>ROOT\MDMNULL\0000</DeviceID><Index type="uint32">6</Index><Description>Cable</Description><DeviceType>Null Modem</DeviceType><AttachedTo>COM1</AttachedTo></Win32_POTSModem>)
        Dim ds As SOSOSDataSet = Nothing
        ' ds starts as Nothing and is read afterwards, so NewSnoop must hand back through it the
        ' data set that this snoop fills.
        NewSnoop(ds).GetModem()

        Assert.Equal({"3 Acme 56K Modem COM3 Internal Modem", "5 Acme USB Modem COM4 USB"},
                     ds.Modem.Cast(Of SOSOSDataSet.ModemRow).Select(Function(r) r.Modem_ID & " " & r.Modem & " " & r.Modem_Port & " " & r.Modem_Type))
        ' Every row carries the computer's ID.
        Assert.All(ds.Modem.Cast(Of SOSOSDataSet.ModemRow), Sub(r) Assert.Equal(TestEnv.ID, r.ID_Modem))
        ' The summary row's Modem flag is expected to be set because modems were found.
        Assert.True(ds.SOS(0).Modem)
    End Sub

    <Fact>
    Public Sub PortsCountsEachKindAndFlagsUsb()
        ' The instances are two serial ports, one parallel port and one USB controller. There are
        ' no IR, PCMCIA or FireWire instances, so those counts are expected to stay zero.
        UseRepository(<Win32_SerialPort><DeviceID>COM1</DeviceID></Win32_SerialPort>,
                      <Win32_SerialPort><DeviceID>COM2</DeviceID></Win32_SerialPort>,
                      <Win32_ParallelPort><DeviceID>LPT1</DeviceID></Win32_ParallelPort>,
                      <Win32_USBController><DeviceID>PCI\USB</DeviceID></Win32_USBController>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetPorts()

        Dim r = ds.Ports.Cast(Of SOSOSDataSet.PortsRow).Single
        ' Ports holds a single row of counts, compared here in the order serial, parallel, IR,
        ' PCMCIA, USB, FireWire.
        Assert.Equal({2, 1, 0, 0, 1, 0}, {r.Ports_Serial, r.Ports_Parallel, r.Ports_IR, r.Ports_PCMCIA, r.Ports_USB, r.Ports_Firewire})
        Assert.True(ds.SOS(0).USB)
        Assert.False(ds.SOS(0).PCMCIA)
    End Sub

    <Fact>
    Public Sub PrintersShareAndSummaryOnlyForLocalPorts()
        ' Only the LPT1: printer is on a local port. The XPS and USB printers are expected with
        ' their share names dropped, and the summary names the local one.
        UseRepository(<Win32_Printer><Caption>Acme LaserJet</Caption><PortName>LPT1:</PortName><ShareName>LJ</ShareName></Win32_Printer>,
                      <Win32_Printer><Caption>Microsoft XPS Document Writer</Caption><PortName>XPSPort:</PortName><ShareName>XPS</ShareName></Win32_Printer>,
                      <Win32_Printer><Caption>Generic / Text Only</Caption><PortName>USB001</PortName><ShareName>TXT</ShareName></Win32_Printer>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetPrinters()

        ' Printer_ID counts from 0 in the repository's order. A dropped share name is a null
        ' column, shown here as empty.
        Assert.Equal({"0 Acme LaserJet LPT1: LJ", "1 Microsoft XPS Document Writer XPSPort: ", "2 Generic / Text Only USB001 "},
                     ds.Printers.Cast(Of SOSOSDataSet.PrintersRow).Select(Function(r) r.Printer_ID & " " & r.Printer & " " & r.Printer_Port & " " & If(r.IsPrinter_SharedAsNull, "", r.Printer_SharedAs)))
        Assert.Equal("Acme LaserJet", ds.SOS(0).Printer)
    End Sub

    <Fact>
    Public Sub DevicesGetCategoryFromRegistrySortedWithDriverAndFlags()
        ' There are five PnP entities: two whose classes are in the registry, one of an unknown
        ' class with no Name, the beep device, and one without ClassGuid. Only the first three are
        ' expected as rows.
        UseRepository(
            <Win32_PnPEntity><DeviceID>PCI\VEN_1\1</DeviceID><Name>Acme SCSI Controller</Name><ClassGuid>{4D36E97B-E325-11CE-BFC1-08002BE10318}</ClassGuid></Win32_PnPEntity>,
            <Win32_PnPEntity><DeviceID>USB\VID_2\2</DeviceID><Name>Acme Smart Card Reader</Name><ClassGuid>{50DD5230-BA8A-11D1-BF5D-0000F805F530}</ClassGuid></Win32_PnPEntity>,
            <Win32_PnPEntity><DeviceID>ROOT\UNKNOWN\0000</DeviceID><ClassGuid>{11111111-2222-3333-4444-555555555555}</ClassGuid></Win32_PnPEntity>,
            <Win32_PnPEntity><DeviceID>ROOT\LEGACY_BEEP\0000</DeviceID><Name>Beep</Name><ClassGuid>{8ECC055D-047F-11D1-A537-0000F8753ED1}</ClassGuid></Win32_PnPEntity>,
            <Win32_PnPEntity><DeviceID>ROOT\NOCLASS\0000</DeviceID><Name>No class</Name></Win32_PnPEntity>,
            <Win32_SystemDriver><Name>acmescsi</Name><PathName>C:\Windows\system32\drivers\acmescsi.sys</PathName></Win32_SystemDriver>,
            <Win32_SystemDriverPNPEntity><Antecedent type="ref">Win32_PnPEntity.DeviceID="PCI\\VEN_1\\1"</Antecedent><Dependent type="ref">Win32_SystemDriver.Name="acmescsi"</Dependent></Win32_SystemDriverPNPEntity>,
            <Win32_SoundDevice><Name>Acme Audio</Name></Win32_SoundDevice>)
        ' Class keys under this path give each GUID's category. The storage key's plain default
        ' value is expected as is, while the smart card key's default, which starts with @, gives
        ' way to its Class value.
        Dim cls As String = "SYSTEM\CurrentControlSet\Control\Class\"
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey(cls & "{4D36E97B-E325-11CE-BFC1-08002BE10318}")
            k.SetValue("", "Storage controllers")
        End Using
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey(cls & "{50DD5230-BA8A-11D1-BF5D-0000F805F530}")
            k.SetValue("", "@%SystemRoot%\System32\setupapi.dll,-1")
            k.SetValue("Class", "SmartCardReader")
        End Using
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetDevices()

        ' Rows are sorted by category, so the unknown class comes first as Other and gets ID 0.
        ' Its device shows its DeviceID in place of the missing Name.
        Assert.Equal({"0 Other ROOT\UNKNOWN\0000", "1 SmartCardReader Acme Smart Card Reader", "2 Storage controllers Acme SCSI Controller"},
                     ds.Devices.Cast(Of SOSOSDataSet.DevicesRow).Select(Function(r) r.Device_ID & " " & r.Device_Category & " " & r.Device))
        ' The driver is linked only through the association instance, whose Antecedent and
        ' Dependent refs name the device and the driver. The device with no such link keeps a null
        ' driver.
        Assert.Equal("C:\Windows\system32\drivers\acmescsi.sys", ds.Devices(2).Device_Driver)
        Assert.True(ds.Devices(0).IsDevice_DriverNull)
        ' All three summary flags must be set for this single assertion to pass.
        Assert.True(ds.SOS(0).SCSI And ds.SOS(0).SmartCard And ds.SOS(0).SoundCard)
    End Sub

    <Fact>
    Public Sub DisksDecodeHexSerialAndShowScsiOpticalOnlyAfterScsiDevice()
        ' There are two fixed disks, each linked to its physical media by a
        ' Win32_DiskDrivePhysicalMedia association. There is also a CD-ROM whose PNPDeviceID
        ' starts with SCSI, and one SCSI controller among the PnP entities.
        UseRepository(
            <Win32_DiskDrive><DeviceID>\\.\PHYSICALDRIVE0</DeviceID><Manufacturer>(Standard disk drives)</Manufacturer><Model>ACME SSD</Model><InterfaceType>IDE</InterfaceType><Partitions type="uint32">2</Partitions><PNPDeviceID>IDE\DISKACME\5&amp;2A3B&amp;0</PNPDeviceID></Win32_DiskDrive>,
            <Win32_PhysicalMedia><Tag>\\.\PHYSICALDRIVE0</Tag><SerialNumber>2020202020202020414d433132333435</SerialNumber></Win32_PhysicalMedia>,
            <Win32_DiskDrivePhysicalMedia><Antecedent type="ref">Win32_PhysicalMedia.Tag="\\\\.\\PHYSICALDRIVE0"</Antecedent><Dependent type="ref">Win32_DiskDrive.DeviceID="\\\\.\\PHYSICALDRIVE0"</Dependent></Win32_DiskDrivePhysicalMedia>,
            <Win32_DiskDrive><DeviceID>\\.\PHYSICALDRIVE1</DeviceID><Name>\\.\PHYSICALDRIVE1</Name><PNPDeviceID>USBSTOR\DISK\0123</PNPDeviceID></Win32_DiskDrive>,
            <Win32_PhysicalMedia><Tag>\\.\PHYSICALDRIVE1</Tag><SerialNumber>  WD-WX12  </SerialNumber></Win32_PhysicalMedia>,
            <Win32_DiskDrivePhysicalMedia><Antecedent type="ref">Win32_PhysicalMedia.Tag="\\\\.\\PHYSICALDRIVE1"</Antecedent><Dependent type="ref">Win32_DiskDrive.DeviceID="\\\\.\\PHYSICALDRIVE1"</Dependent></Win32_DiskDrivePhysicalMedia>,
            <Win32_CDROMDrive><DeviceID>SCSI\CDROM&amp;VEN_ACME\4&amp;1&amp;0</DeviceID><Name>E:</Name><Description>CD-ROM Drive</Description><PNPDeviceID>SCSI\CDROM&amp;VEN_ACME\4&amp;1&amp;0</PNPDeviceID></Win32_CDROMDrive>,
            <Win32_PnPEntity><DeviceID>PCI\VEN_1\1</DeviceID><Name>Acme SCSI Controller</Name><ClassGuid>{4D36E97B-E325-11CE-BFC1-08002BE10318}</ClassGuid></Win32_PnPEntity>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetDisks()

        ' Each serial is expected through its association, the hex one decoded and the padded one
        ' trimmed. The second disk has no Model, so its Name stands in. The CD-ROM's serial is the
        ' last part of its PNPDeviceID, and with GetDisks run alone its interface reads IDE.
        Assert.Equal({"0 ACME SSD IDE 2 AMC12345", "1 \\.\PHYSICALDRIVE1   WD-WX12", "2 CD-ROM Drive IDE  4&1&0"},
                     ds.Disks.Cast(Of SOSOSDataSet.DisksRow).Select(Function(r) r.Disk_ID & " " & r.Disk_Desc & " " & If(r.IsDisk_InterfaceNull, "", r.Disk_Interface) & " " &
                                         If(r.IsDisk_PartitionsNull, "", CStr(r.Disk_Partitions)) & " " & r.Disk_SerialNumber))

        ' A fresh snoop replaces ds and runs GetDevices before GetDisks. With the SCSI controller
        ' then known, the CD-ROM is expected to read as SCSI, so the order of sections changes the
        ' result.
        Dim s As Snoop = NewSnoop(ds)
        s.GetDevices()
        s.GetDisks()
        Assert.Equal("SCSI", ds.Disks(2).Disk_Interface)
    End Sub

    <Fact>
    Public Sub DrivesInMegabytesWithLocalDiskTotals()
        ' C: and E: are local fixed disks (DriveType 3) and D: is a CD drive (5). Z: is a network
        ' drive (4) and is expected to be left out of both the rows and the totals.
        UseRepository(
            <Win32_LogicalDisk><DeviceID>C:</DeviceID><DriveType type="uint32">3</DriveType><MediaType type="uint32">12</MediaType><FileSystem>NTFS</FileSystem><VolumeName>System</VolumeName><Size type="uint64">500107862016</Size><FreeSpace type="uint64">1049476000</FreeSpace></Win32_LogicalDisk>,
            <Win32_LogicalDisk><DeviceID>D:</DeviceID><DriveType type="uint32">5</DriveType></Win32_LogicalDisk>,
            <Win32_LogicalDisk><DeviceID>E:</DeviceID><DriveType type="uint32">3</DriveType><Size type="uint64">210315200</Size><FreeSpace type="uint64">52528800</FreeSpace></Win32_LogicalDisk>,
            <Win32_LogicalDisk><DeviceID>Z:</DeviceID><DriveType type="uint32">4</DriveType><Size type="uint64">1000202039296</Size><FreeSpace type="uint64">500101019648</FreeSpace></Win32_LogicalDisk>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetDrives()

        ' Bytes become megabytes rounded to the nearest. 500107862016 / 1048576 is about
        ' 476940.02, giving 476940, and 1049476000 / 1048576 is about 1000.86, giving 1001. D: has
        ' no sizes and gets 0.
        Assert.Equal({"C: Local 476940 1001 NTFS Fixed System", "D: CDROM 0 0   ", "E: Local 201 50   "},
                     ds.Drives.Cast(Of SOSOSDataSet.DrivesRow).Select(Function(r) String.Join(" ", r.Drive, r.Drive_Type, r.Drive_Size, r.Drive_FreeSpace,
                         If(r.IsDrive_FileSystemNull, "", r.Drive_FileSystem), If(r.IsDrive_MediaTypeNull, "", r.Drive_MediaType), If(r.IsDrive_VolumeNameNull, "", r.Drive_VolumeName))))
        Dim sos = ds.SOS(0)
        ' The totals cover the two local disks only: 476940 + 201 = 477141 MB, 1001 + 50 = 1051 MB
        ' free, and a count of 2. The CD flag comes from D:.
        Assert.Equal({477141, 1051, 2}, {sos.Disk_Size, sos.Disk_Free, sos.Disk_Count})
        Assert.True(sos.CDROM)
    End Sub

    ' The base computer's adapter (its MAC makes TestEnv.ID) and a wireless one pass; WAN, Miniport,
    ' Microsoft and MAC-less adapters do not.
    Private Shared Function Adapters() As XElement()
        Return {
            <Win32_NetworkAdapter><Index type="uint32">1</Index><Name>Test Ethernet</Name><Description>Test Ethernet Adapter</Description><Manufacturer>Test Networks</Manufacturer><MACAddress>00:11:22:33:44:55</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Index type="uint32">2</Index><Name>WAN Link</Name><Description>WAN Link</Description><Manufacturer>Test Networks</Manufacturer><MACAddress>50:50:54:50:30:30</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Index type="uint32">3</Index><Name>Kernel Debug</Name><Description>Kernel Debug</Description><Manufacturer>Microsoft</Manufacturer><MACAddress>02:00:4C:4F:4F:50</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Index type="uint32">4</Index><Name>Test Bluetooth</Name><Description>Test Bluetooth</Description><Manufacturer>Test Networks</Manufacturer></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Index type="uint32">5</Index><Name>Test Virtual Miniport</Name><Description>Test Virtual Miniport</Description><Manufacturer>Test Networks</Manufacturer><MACAddress>02:50:F2:00:00:01</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Index type="uint32">7</Index><Name>Test Wireless</Name><Description>Test Wireless Adapter (Port 1)</Description><Manufacturer>Test Radio</Manufacturer><MACAddress>00:AA:BB:CC:DD:EE</MACAddress></Win32_NetworkAdapter>}
    End Function

    <Fact>
    Public Sub NetAdapterListsOnlyRealAdaptersWithMac()
        ' Index becomes NetAdapter_ID, so the kept rows are expected as 1 and 7, not renumbered.
        UseRepository(Adapters)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetNetAdapter()

        Assert.Equal({"1 Test Ethernet Adapter Test Networks 00:11:22:33:44:55", "7 Test Wireless Adapter (Port 1) Test Radio 00:AA:BB:CC:DD:EE"},
                     ds.NetAdapter.Cast(Of SOSOSDataSet.NetAdapterRow).Select(Function(r) r.NetAdapter_ID & " " & r.NetAdapter & " " & r.NetAdapter_Manufacturer & " " & r.NetAdapter_MAC))
    End Sub

    <Fact>
    Public Sub NetAdapterFallsBackToConfigurationsWithAnIP()
        ' The only Win32_NetworkAdapter is a Microsoft one and is rejected, so the list is
        ' expected to fall back to configurations. A string[] property with no v items reads
        ' through Repository.ValueOf as an empty String array, not a null, and that configuration
        ' is skipped.
        UseRepository(
            <Win32_NetworkAdapter><Index type="uint32">3</Index><Name>Kernel Debug</Name><Manufacturer>Microsoft</Manufacturer><MACAddress>02:00:4C:4F:4F:50</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapterConfiguration><Index type="uint32">1</Index><Description>Test Ethernet</Description><MACAddress>00:11:22:33:44:55</MACAddress><IPAddress type="string[]"><v>10.0.0.9</v></IPAddress></Win32_NetworkAdapterConfiguration>,
            <Win32_NetworkAdapterConfiguration><Index type="uint32">2</Index><Description>No IP</Description><MACAddress>00:11:22:33:44:66</MACAddress><IPAddress type="string[]"/></Win32_NetworkAdapterConfiguration>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetNetAdapter()

        Dim r = ds.NetAdapter.Cast(Of SOSOSDataSet.NetAdapterRow).Single
        Assert.Equal("1 Test Ethernet 00:11:22:33:44:55", r.NetAdapter_ID & " " & r.NetAdapter & " " & r.NetAdapter_MAC)
        ' A row from the fallback still carries the computer's ID.
        Assert.Equal(TestEnv.ID, r.ID_NetAdapter)
    End Sub

    <Fact>
    Public Sub NetConfigFormatsAddressesAndFillsSummaryFromFirstAdapterWithIP()
        ' Configurations exist for adapters 1, 3 and 7. GetNetAdapter runs first on the same
        ' snoop, and configuration 3, whose adapter it rejects, is not expected as a row.
        UseRepository(Adapters.Concat({
            <Win32_NetworkAdapterConfiguration><Index type="uint32">1</Index><Caption><%= "[00000001] " & New String("x"c, 120) %></Caption><DHCPEnabled type="boolean">false</DHCPEnabled><IPAddress type="string[]"><v>0.0.0.0</v></IPAddress></Win32_NetworkAdapterConfiguration>,
            <Win32_NetworkAdapterConfiguration><Index type="uint32">3</Index><Caption>[00000003] Kernel Debug</Caption><IPAddress type="string[]"><v>10.9.9.9</v></IPAddress></Win32_NetworkAdapterConfiguration>,
            <Win32_NetworkAdapterConfiguration><Index type="uint32">7</Index><Caption>[00000007] Test Wireless Adapter (Port 1)</Caption><DHCPEnabled type="boolean">true</DHCPEnabled>
                <IPAddress type="string[]"><v>192.168.1.5</v><v>fe80::1</v></IPAddress><IPSubnet type="string[]"><v>255.255.255.0</v></IPSubnet>
                <DefaultIPGateway type="string[]"><v>192.168.1.1</v></DefaultIPGateway><DNSHostName>TESTPC</DNSHostName><DNSDomain>example.lan</DNSDomain>
                <DNSServerSearchOrder type="string[]"><v>8.8.8.8</v><v>10.0.0.1</v></DNSServerSearchOrder><WINSPrimaryServer>10.0.0.2</WINSPrimaryServer></Win32_NetworkAdapterConfiguration>}).ToArray)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetNetAdapter()
        s.GetNetConfig()

        Assert.Equal({1, 7}, ds.NetConfig.Cast(Of SOSOSDataSet.NetConfigRow).Select(Function(r) r.NetConfig_ID))
        Assert.Equal("000.000.000.000", ds.NetConfig(0).NetConfig_IP)
        ' A name longer than the column is cut to it.
        Assert.Equal(New String("x"c, 100), ds.NetConfig(0).NetConfig)
        ' Adapter 7's caption loses its bracketed index prefix. The IPv6 address is passed over
        ' for the IPv4 one, the DNS host name is lowercased, and the two DNS servers fill DNS1 and
        ' DNS2 in order.
        Dim c = ds.NetConfig(1)
        Assert.Equal({"Test Wireless Adapter (Port 1)", "192.168.001.005", "255.255.255.000", "192.168.001.001", "testpc", "example.lan", "008.008.008.008", "010.000.000.001", "010.000.000.002"},
                     {c.NetConfig, c.NetConfig_IP, c.NetConfig_Subnet, c.NetConfig_Router, c.NetConfig_DNSName, c.NetConfig_DNSDomain, c.NetConfig_DNS1, c.NetConfig_DNS2, c.NetConfig_WINS1})
        Assert.True(c.NetConfig_DHCP)
        ' Only WINSPrimaryServer is given, so the second WINS column stays null.
        Assert.True(c.IsNetConfig_WINS2Null)
        Dim sos = ds.SOS(0)
        ' The summary is expected from adapter 7, the first adapter with a real IP, with the (Port
        ' 1) suffix dropped from its name. The MAC comes from the adapter list, since this
        ' configuration has none.
        Assert.Equal({"Test Wireless Adapter", "192.168.001.005", "00:AA:BB:CC:DD:EE"}, {sos.NetCard, sos.IP_Address, sos.MAC_Address})
        Assert.True(sos.DHCP)
    End Sub

    <Fact>
    Public Sub EachSectionAddsErrorRowAndLogsWhenWmiFails()
        ' The ErrorLog setting is pointed into the test's folder and restored in Finally, so later
        ' tests see the value it had before.
        Dim folder As String = UseRepository()
        Dim settings = Global.SOSOS.My.MySettings.Default
        Dim savedLog As Object = settings.Item("ErrorLog")
        settings.Item("ErrorLog") = Path.Combine(folder, "SOSOS_Err.txt")
        Try
            Dim ds As SOSOSDataSet = Nothing
            Dim s As Snoop = NewSnoop(ds)
            ' The computer's repository disappears: every WMI call now fails as for an unreachable PC.
            Environment.SetEnvironmentVariable("SOSOS_WMI_REPOSITORY", Path.Combine(folder, "none"))
            s.GetDevices() : s.GetDisks() : s.GetDrives() : s.GetModem()
            s.GetNetAdapter() : s.GetNetConfig() : s.GetPorts() : s.GetPrinters()

            ' Each section is expected to record the error in its own table. Tables with an ID get
            ' a row with ID -1; for Drives and Ports it is the only row. The log gets one Table
            ' entry per section at the Errors level.
            Dim messages As New Dictionary(Of String, String) From {
                {"Devices", ds.Devices.Cast(Of SOSOSDataSet.DevicesRow).Single(Function(r) r.Device_ID = -1).Device_Category},
                {"Disks", ds.Disks.Cast(Of SOSOSDataSet.DisksRow).Single(Function(r) r.Disk_ID = -1).Disk_Desc},
                {"Drives", ds.Drives.Cast(Of SOSOSDataSet.DrivesRow).Single.Drive},
                {"Modem", ds.Modem.Cast(Of SOSOSDataSet.ModemRow).Single(Function(r) r.Modem_ID = -1).Modem},
                {"NetAdapter", ds.NetAdapter.Cast(Of SOSOSDataSet.NetAdapterRow).Single(Function(r) r.NetAdapter_ID = -1).NetAdapter},
                {"NetConfig", ds.NetConfig.Cast(Of SOSOSDataSet.NetConfigRow).Single(Function(r) r.NetConfig_ID = -1).NetConfig},
                {"Ports", ds.Ports.Cast(Of SOSOSDataSet.PortsRow).Single.Ports_Message},
                {"Printers", ds.Printers.Cast(Of SOSOSDataSet.PrintersRow).Single(Function(r) r.Printer_ID = -1).Printer}}
            Dim text As String = File.ReadAllText(settings.ErrorLog)
            For Each m In messages
                Assert.StartsWith("Error: The RPC server is unavailable.", m.Value)
                Assert.Contains("Table: " & m.Key & vbCrLf & "DetailLevel: Errors" & vbCrLf, text)
            Next
        Finally
            settings.Item("ErrorLog") = savedLog
        End Try
    End Sub

    ''' <summary>
    ''' Each IPv4 part is padded to three digits. An IPv6 address and Nothing both give an empty
    ''' string.
    ''' </summary>
    <Theory>
    <InlineData("10.1.20.255", "010.001.020.255")>
    <InlineData("fe80::1", "")>
    <InlineData(Nothing, "")>
    Public Sub FormatIPPadsEachPartOfAnIPv4Address(ip As String, expected As String)
        Assert.Equal(expected, Misc.Format_IP(ip))
    End Sub

    ''' <summary>
    ''' A remote path becomes the drive's administrative share on that computer, with the drive
    ''' letter followed by $. A bare drive with no folder gives an empty string.
    ''' </summary>
    <Theory>
    <InlineData("PC2", "C:\Windows", "\\PC2\C$\Windows")>
    <InlineData("PC2", "C:", "")>
    Public Sub ConvUNCMakesAdminSharePathOnRemotePC(pc As String, localPath As String, expected As String)
        Assert.Equal(expected, Misc.ConvUNC(pc, localPath))
    End Sub

    <Fact>
    Public Sub ConvUNCKeepsPathForThisPC()
        Assert.Equal("C:\Windows", Misc.ConvUNC("", "C:\Windows"))
        ' An empty name keeps the local path. So does this computer's name in lowercase, so the
        ' name is compared ignoring case.
        Assert.Equal("C:\Windows", Misc.ConvUNC(Environment.MachineName.ToLower, "C:\Windows"))
    End Sub
End Class
