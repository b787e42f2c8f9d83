Imports Microsoft.Win32

' Snoop's summary row and its system and hardware sections (PC, OS, system, motherboard, BIOS,
' CPU, memory, video, monitor, mouse) over a WMI repository of the test's own, called in fmMain's
' order, and the rules Misc.GetCPUType, RoundCPUSpeed, DataTableSort, Monitor_EDID and ErrorLog.
Public Class SystemSectionsTests

    ' The operating system every test starts from, with the given properties added.
    Private Shared Function OS(ParamArray props As XElement()) As XElement
        ' Each test's operating system shares the /w\Windows directory and OSType 18, and the
        ' given elements are appended after these two, so any call can add its own mix of
        ' properties.
        Return <Win32_OperatingSystem><WindowsDirectory>/w\Windows</WindowsDirectory><OSType type="uint16">18</OSType><%= props %></Win32_OperatingSystem>
    End Function

    ' A 256-byte EDID with its header; descriptors are (offset, tag, text) and the text ends in a
    ' line feed.
    Private Shared Function Edid(ParamArray descriptors As Object()) As Byte()
        ' Bytes 1 to 6 are set to FF while bytes 0 and 7 stay zero, which gives the eight-byte
        ' EDID header 00 FF FF FF FF FF FF 00.
        Dim ch(255) As Byte
        For i As Integer = 1 To 6 : ch(i) = &HFF : Next
        ' Each triple names an 18-byte descriptor start such as 72 or 90. The tag goes at start +
        ' 3 and the text from start + 5, as in the EDID display descriptor layout.
        For i As Integer = 0 To descriptors.Length - 1 Step 3
            ch(CInt(descriptors(i)) + 3) = CByte(descriptors(i + 1))
            ' The line feed ends the text as it does in EDID text descriptors.
            Dim bytes As Byte() = System.Text.Encoding.ASCII.GetBytes(CStr(descriptors(i + 2)) & vbLf)
            bytes.CopyTo(ch, CInt(descriptors(i)) + 5)
        Next
        Return ch
    End Function

    ''' <summary>
    ''' The EDID is stored where a PnP device ID leads, under that device's Device Parameters key in
    ''' HKLM, which is the key Misc.Monitor_EDID is given.
    ''' </summary>
    Private Shared Sub SetEdid(pnp As String, edid As Byte())
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("SYSTEM\CurrentControlSet\Enum\" & pnp & "\Device Parameters")
            k.SetValue("EDID", edid, RegistryValueKind.Binary)
        End Using
    End Sub

    <Fact>
    Public Sub InitialDataKeysSummaryRowWithNameDriveAndFirstRealMac()
        ' The WAN miniport and the Microsoft Teredo adapter are passed over, and with them the
        ' summary's ID equals TestEnv.ID.
        UseRepository(
            <Win32_NetworkAdapter><Name>WAN Miniport (IP)</Name><Manufacturer>Acme</Manufacturer><MACAddress>AA:AA:AA:AA:AA:AA</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Name>Teredo Tunneling</Name><Manufacturer>Microsoft</Manufacturer><MACAddress>BB:BB:BB:BB:BB:BB</MACAddress></Win32_NetworkAdapter>,
            <Win32_NetworkAdapter><Name>Test Ethernet</Name><Manufacturer>Test Networks</Manufacturer><MACAddress>00:11:22:33:44:55</MACAddress></Win32_NetworkAdapter>)
        Dim ds As SOSOSDataSet = Nothing
        ' Building the Snoop alone fills the single summary row; no Get section is called.
        NewSnoop(ds)

        Dim r = ds.SOS.Cast(Of SOSOSDataSet.SOSRow).Single
        Assert.Equal(TestEnv.ID, r.ID)
        Assert.Equal("TESTPC", r.PC_Name)
        Assert.Equal("tester", r.UserName)
        ' An empty inventory sets none of the four flags, so Or-ing them checks all of them at
        ' once.
        Assert.False(r.DHCP Or r.CDROM Or r.USB Or r.AutoUpdate)

        ' No adapter qualifies: the first adapter configuration with a MAC gives it.
        UseRepository(<Win32_NetworkAdapter><Name>WAN Miniport (IP)</Name><MACAddress>AA:AA:AA:AA:AA:AA</MACAddress></Win32_NetworkAdapter>,
                      <Win32_NetworkAdapterConfiguration><Index type="uint32">1</Index></Win32_NetworkAdapterConfiguration>,
                      <Win32_NetworkAdapterConfiguration><Index type="uint32">2</Index><MACAddress>CC:CC:CC:CC:CC:CC</MACAddress></Win32_NetworkAdapterConfiguration>)
        ' ds is filled again by the new Snoop, so the ID read below comes from the second
        ' repository.
        NewSnoop(ds)
        ' The ID joins the PC name, "/w" and the MAC of the second configuration, because the
        ' configuration with index 1 has no MAC.
        Assert.Equal("TESTPC/wCC:CC:CC:CC:CC:CC", ds.SOS(0).ID)
    End Sub

    <Fact>
    Public Sub PCTakesWmiRegistryAndLastLoginFileIntoRowAndSummary()
        UseRepository(
            <Win32_ComputerSystem><Name>TESTPC</Name><UserName>TESTPC\tester</UserName><Domain>WORKGROUP</Domain><DomainRole type="uint16">0</DomainRole>
                <CurrentTimeZone type="sint16">60</CurrentTimeZone><NetworkServerModeEnabled type="boolean">true</NetworkServerModeEnabled></Win32_ComputerSystem>,
            OS(<Version>10.0.19045</Version>, <LastBootUpTime type="datetime">20240312081530.000000+060</LastBootUpTime>),
            <Win32_Desktop><Name>TESTPC\tester</Name></Win32_Desktop>, <Win32_Desktop><Name>.DEFAULT</Name></Win32_Desktop>,
            <Win32_SystemEnclosure><ChassisTypes type="uint16[]"><v>3</v><v>10</v><v>30</v></ChassisTypes></Win32_SystemEnclosure>)
        ' The DaylightBias of -60 is the registry input behind the PC_DSTEnabled check below.
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("SYSTEM\CurrentControlSet\Control\TimeZoneInformation")
            k.SetValue("DaylightBias", -60, RegistryValueKind.DWord)
        End Using
        ' srvcomment feeds both the PC row's PC_Comment and the summary's.
        Using k As RegistryKey = Registry.LocalMachine.CreateSubKey("SYSTEM\CurrentControlSet\Services\lanmanserver\parameters")
            k.SetValue("srvcomment", "Front desk")
        End Using
        ' Only the subkey's name matters, because it becomes PC_HAL, so the key is created and
        ' closed with no values.
        Registry.LocalMachine.CreateSubKey("HARDWARE\RESOURCEMAP\Hardware Abstraction Layer\ACPI x86 platform").Close()
        ' Only the file's write time is used, as PC_LastLogin; its single byte of content is never
        ' checked.
        Dim login As String = WriteFile("utils\user.txt", New Byte() {1})
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetPC()

        Dim r = ds.PC.Cast(Of SOSOSDataSet.PCRow).Single
        Assert.Equal(TestEnv.ID, r.ID_PC)
        ' DomainRole 0 reads as WorkGroup. Chassis codes 3 and 10 get names, while 30, which gets
        ' no name here, is kept as its number.
        Assert.Equal({"TESTPC", "WORKGROUP", "WorkGroup", "Desktop, Notebook, 30", "Front desk"},
                     {r.PC, r.PC_DomainName, r.PC_DomainRole, r.PC_ChassisType, r.PC_Comment})
        ' Mono's registry gives subkey names in lower case.
        Assert.Equal("ACPI x86 platform", r.PC_HAL, ignoreCase:=True)
        ' CurrentTimeZone is in minutes, so 60 means one hour ahead of UTC.
        Assert.Equal(60, r.PC_Timezone)
        ' Both Win32_Desktop entries count, the .DEFAULT one included, which gives two users.
        Assert.Equal(2, r.PC_NumUsers)
        Assert.True(r.PC_DSTEnabled)
        ' The +060 suffix of a WMI datetime is an offset in minutes, so 08:15:30+060 is 07:15:30
        ' UTC, compared here as local time.
        Assert.Equal(New DateTimeOffset(2024, 3, 12, 8, 15, 30, TimeSpan.FromHours(1)).LocalDateTime, r.PC_LastBoot)
        Assert.Equal(File.GetLastWriteTime(login), r.PC_LastLogin)
        Assert.Equal("WORKGROUP", ds.SOS(0).PC_Domain)
        Assert.Equal("Front desk", ds.SOS(0).PC_Comment)
        ' NetworkServerModeEnabled true is the WMI input behind the summary's Net_Services.
        Assert.True(ds.SOS(0).Net_Services)
    End Sub

    <Fact>
    Public Sub OSNamesProductWithServicePackAndNTWithVersion()
        ' Name holds the product, the Windows folder and the boot partition separated by "|". Only
        ' its first part is used, and the Caption "unused" appears in no output.
        UseRepository(OS(<Name>Microsoft Windows XP Professional|/w\Windows|\Device\Harddisk0\Partition1</Name>, <Caption>unused</Caption>,
                         <Version>5.1.2600</Version>, <CSDVersion>Service Pack 3</CSDVersion>, <InstallDate type="datetime">20080105143000.000000+000</InstallDate>,
                         <RegisteredUser>Alice</RegisteredUser>, <Organization>Acme</Organization>, <SerialNumber>55274-640-1234567-23773</SerialNumber>))
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetOS()

        Dim r = ds.OS.Cast(Of SOSOSDataSet.OSRow).Single
        Assert.Equal({TestEnv.ID, "Microsoft Windows XP Professional Service Pack 3", "5.1.2600", "Alice", "Acme", "55274-640-1234567-23773"},
                     {r.ID_OS, r.OS, r.OS_Version, r.OS_RegUser, r.OS_Organization, r.OS_SerialNumber})
        ' InstallDate carries a +000 offset, so the row holds 14:30 UTC shown as local time.
        Assert.Equal(New DateTimeOffset(2008, 1, 5, 14, 30, 0, TimeSpan.Zero).LocalDateTime, r.OS_InstallDate)
        ' The summary drops "Microsoft " and shortens "Service Pack" to "SP", while the row keeps
        ' both.
        Assert.Equal("Windows XP Professional SP 3", ds.SOS(0).OS)
        Assert.Equal("5.1.2600", ds.SOS(0).OS_Build)

        ' Without a "|" in Name the caption is the name; NT gets the major.minor version.
        UseRepository(OS(<Name>Microsoft Windows NT Workstation</Name>, <Caption>Microsoft Windows NT Workstation</Caption>, <Version>4.0.1381</Version>,
                         <CSDVersion>Service Pack 6</CSDVersion>, <RegisteredUser>Bob</RegisteredUser>, <SerialNumber>1</SerialNumber>))
        NewSnoop(ds).GetOS()
        Assert.Equal("Microsoft Windows NT Workstation Service Pack 6", ds.OS(0).OS)
        Assert.Equal("Windows NT Workstation 4.0 SP 6", ds.SOS(0).OS)

        ' NT with no service pack installed.
        UseRepository(OS(<Name>Microsoft Windows NT Workstation</Name>, <Caption>Microsoft Windows NT Workstation</Caption>, <Version>4.0.1381</Version>,
                         <RegisteredUser>Bob</RegisteredUser>, <SerialNumber>1</SerialNumber>))
        NewSnoop(ds).GetOS()
        Assert.Equal("Microsoft Windows NT Workstation", ds.OS(0).OS)
        ' TrimEnd lets the summary end in a space when there is no service pack; the row holds the
        ' name alone.
        Assert.Equal("Windows NT Workstation 4.0", ds.SOS(0).OS.TrimEnd)
    End Sub

    <Fact>
    Public Sub SystemInfoTakesSerialFromEnclosureWhenProductHasNone()
        ' The model has trailing spaces and the product's IdentifyingNumber is empty, so the row
        ' trims the first and takes the enclosure serial in place of the second.
        UseRepository(
            <Win32_ComputerSystem><Name>TESTPC</Name><Manufacturer>Acme Systems</Manufacturer><Model>Desk 500  </Model></Win32_ComputerSystem>,
            <Win32_ComputerSystemProduct><IdentifyingNumber></IdentifyingNumber><UUID>4C4C4544-0036-3510-8034-B7C04F333231</UUID></Win32_ComputerSystemProduct>,
            <Win32_SystemEnclosure><SerialNumber>ACM-0001234</SerialNumber></Win32_SystemEnclosure>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetSystemInfo()

        Dim r = ds.SystemInfo.Cast(Of SOSOSDataSet.SystemInfoRow).Single
        Assert.Equal({TestEnv.ID, "Acme Systems", "Desk 500", "ACM-0001234", "4C4C4544-0036-3510-8034-B7C04F333231"},
                     {r.ID_System, r.System_Manufacturer, r.System_Model, r.System_SerialNumber, r.System_UUID})
        ' The trimmed model also becomes the summary's PC_Model.
        Assert.Equal("Desk 500", ds.SOS(0).PC_Model)
    End Sub

    ' The summary's PC_Model after GetSystemInfo and GetMotherboard on the given system maker and
    ' model, over an "Acme Boards" "AB-Q87" baseboard.
    Private Shared Function ModelAfterMotherboard(maker As String, model As String, ByRef ds As SOSOSDataSet) As String
        ' Each call builds a fresh repository and Snoop and hands the data set back through ds, so
        ' the caller can inspect the rows after reading the model.
        UseRepository(
            <Win32_ComputerSystem><Name>TESTPC</Name><Manufacturer><%= maker %></Manufacturer><Model><%= model %></Model></Win32_ComputerSystem>,
            <Win32_BaseBoard><Manufacturer>Acme Boards</Manufacturer><Product>AB-Q87</Product><SerialNumber>..1234ABCD.</SerialNumber><Version>1.02</Version></Win32_BaseBoard>)
        Dim s As Snoop = NewSnoop(ds)
        s.GetSystemInfo()
        s.GetMotherboard()
        ' GetMotherboard runs after GetSystemInfo, so PC_Model here is what the board section
        ' leaves on top of the system model.
        Return ds.SOS(0).PC_Model
    End Function

    <Fact>
    Public Sub MotherboardRowAndModelNamedWithVendorOrBoard()
        Dim ds As SOSOSDataSet = Nothing
        ' A model that already starts with its maker is kept as it is, and the board serial loses
        ' the dots around it.
        Assert.Equal("HP EliteDesk 800", ModelAfterMotherboard("HP", "HP EliteDesk 800", ds))
        Dim r = ds.Motherboard.Cast(Of SOSOSDataSet.MotherboardRow).Single
        Assert.Equal({TestEnv.ID, "Acme Boards", "AB-Q87", "1234ABCD", "1.02"},
                     {r.ID_Motherboard, r.Motherboard, r.Motherboard_Model, r.Motherboard_SerialNumber, r.Motherboard_Version})

        ' With the placeholder maker "System Manufacturer", the model gets the first word of the
        ' board maker, "Acme", in front of it.
        Assert.Equal("Acme P5Q", ModelAfterMotherboard("System Manufacturer", "P5Q", ds))
        ' With the placeholder model "System Product Name", the board product replaces it.
        Assert.Equal("AB-Q87", ModelAfterMotherboard("Acme Systems", "System Product Name", ds))
    End Sub

    <Fact>
    Public Sub BIOSVersionFromSMBIOSWhenPresent()
        ' With SMBIOSPresent true, SMBIOSBIOSVersion is used in place of Version.
        UseRepository(<Win32_BIOS><Manufacturer>Acme BIOS Inc.</Manufacturer><SMBIOSPresent type="boolean">true</SMBIOSPresent><SMBIOSBIOSVersion>2.17.1246</SMBIOSBIOSVersion>
                          <Version>ACME - 1072009</Version><ReleaseDate type="datetime">20190412000000.000000+000</ReleaseDate></Win32_BIOS>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetBIOS()

        Dim r = ds.BIOS.Cast(Of SOSOSDataSet.BIOSRow).Single
        Assert.Equal({TestEnv.ID, "Acme BIOS Inc.", "2.17.1246"}, {r.ID_BIOS, r.BIOS, r.BIOS_Version})
        Assert.Equal(New DateTimeOffset(2019, 4, 12, 0, 0, 0, TimeSpan.Zero).LocalDateTime, r.BIOS_Date)

        ' Without SMBIOSPresent, the plain Version becomes BIOS_Version.
        UseRepository(<Win32_BIOS><Manufacturer>Old BIOS</Manufacturer><Version>OLD - 42</Version><ReleaseDate type="datetime">20010101000000.000000+000</ReleaseDate></Win32_BIOS>)
        NewSnoop(ds).GetBIOS()
        Assert.Equal("OLD - 42", ds.BIOS(0).BIOS_Version)
    End Sub

    <Fact>
    Public Sub CPUTypeFromProcessorIDAndRoundedSpeedInRowAndSummary()
        ' The third processor's all-zero ProcessorID ends the count; the last one counted fills the row.
        Dim cpu As XElement = <Win32_Processor><Name>  Intel(R) Pentium(R) III Xeon processor</Name><Manufacturer>GenuineIntel</Manufacturer>
                                  <ProcessorId>0383FBFF000006A1</ProcessorId><SocketDesignation>Slot 2</SocketDesignation>
                                  <CurrentClockSpeed type="uint32">700</CurrentClockSpeed><MaxClockSpeed type="uint32">2394</MaxClockSpeed><ExtClock type="uint32">133</ExtClock></Win32_Processor>
        UseRepository(cpu, cpu, <Win32_Processor><Name>Spare</Name><ProcessorId>0000000000000000</ProcessorId></Win32_Processor>)
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        s.GetCPU()

        Dim r = ds.CPU.Cast(Of SOSOSDataSet.CPURow).Single
        ' CPU_Name is the WMI name with its leading spaces trimmed, while CPU is the type named
        ' from GenuineIntel and the ProcessorID.
        Assert.Equal({TestEnv.ID, "Pentium III Xeon", "Intel(R) Pentium(R) III Xeon processor", "Slot 2"}, {r.ID_CPU, r.CPU, r.CPU_Name, r.CPU_Socket})
        ' 2400 is 18 × 133.33, the multiple of the 133 MHz bus nearest the MaxClockSpeed of 2394;
        ' the CurrentClockSpeed of 700 plays no part.
        Assert.Equal({2400, 133, 2}, {r.CPU_Speed, r.CPU_ExtSpeed, r.CPU_Count})
        Assert.Equal({"Pentium III Xeon", "2400", "2"}, {ds.SOS(0).CPU_Type, ds.SOS(0).CPU_Speed.ToString, ds.SOS(0).CPU_Count.ToString})

        ' Without a ProcessorID the name stays, less "Intel " and " processor"; the current speed
        ' rounds to 33.3 MHz steps.
        UseRepository(<Win32_Processor><Name>Intel Pentium III processor</Name><Manufacturer>GenuineIntel</Manufacturer><CurrentClockSpeed type="uint32">868</CurrentClockSpeed></Win32_Processor>)
        NewSnoop(ds).GetCPU()
        ' Without a ProcessorID the row keeps the name exactly as given; only the summary's
        ' CPU_Type loses the vendor word and "processor".
        Assert.Equal("Intel Pentium III processor", ds.CPU(0).CPU)
        Assert.Equal("Pentium III", ds.SOS(0).CPU_Type)
        ' 868 / 33.33 is 26.04, and 26 × 33.33 = 866.7, shown as 867.
        Assert.Equal(867, ds.SOS(0).CPU_Speed)
    End Sub

    <Fact>
    Public Sub MemorySumsBanksKeepsLastBankTypeAndTakesLargerTotal()
        UseRepository(
            <Win32_ComputerSystem><Name>TESTPC</Name><TotalPhysicalMemory type="uint64">2146951168</TotalPhysicalMemory></Win32_ComputerSystem>,
            <Win32_PhysicalMemory><Capacity type="uint64">536870912</Capacity><TypeDetail type="uint16">128</TypeDetail><FormFactor type="uint16">8</FormFactor>
                <TotalWidth type="uint16">72</TotalWidth><Speed type="uint32">400</Speed></Win32_PhysicalMemory>,
            <Win32_PhysicalMemory><Capacity type="uint64">1073741824</Capacity><TypeDetail type="uint16">16384</TypeDetail><FormFactor type="uint16">12</FormFactor>
                <TotalWidth type="uint16">64</TotalWidth><Speed type="uint32">667</Speed></Win32_PhysicalMemory>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetMemory()

        ' The two banks hold 512 MB and 1024 MB, 1536 MB in all. TotalPhysicalMemory is 2146951168
        ' bytes, just under 2048 MB, so the row and the summary take 2048.
        Dim r = ds.Memory.Cast(Of SOSOSDataSet.MemoryRow).Single
        Assert.Equal(TestEnv.ID, r.ID_Memory)
        ' The type and form come from the second bank's TypeDetail 16384 and FormFactor 12; the
        ' first bank's 128 and 8 do not survive.
        Assert.Equal({"SDRAM", "SODIMM"}, {r.Memory_Type, r.Memory_Form})
        ' Width and speed, 64 and 667, are also the last bank's values, while the count is the
        ' number of banks.
        Assert.Equal({2048, 2, 64, 667}, {r.Memory, r.Memory_Count, r.Memory_Width, r.Memory_Speed})
        Assert.Equal(2048, ds.SOS(0).Memory)
    End Sub

    <Fact>
    Public Sub VideoKeepsFirstCardAndLaterOnesWithRefreshRate()
        ' The mirror driver with refresh rate 0 is dropped, and Second Head still gets Video_ID 1
        ' because the numbering counts only the kept cards.
        UseRepository(
            <Win32_VideoController><Caption>Acme Graphics 9000</Caption><CurrentRefreshRate type="uint32">60</CurrentRefreshRate><CurrentScanMode type="uint16">4</CurrentScanMode>
                <DriverVersion>8.15.10.2702</DriverVersion><AdapterRAM type="uint32">134217728</AdapterRAM><CurrentHorizontalResolution type="uint32">1280</CurrentHorizontalResolution>
                <CurrentVerticalResolution type="uint32">1024</CurrentVerticalResolution><CurrentBitsPerPixel type="uint32">32</CurrentBitsPerPixel></Win32_VideoController>,
            <Win32_VideoController><Caption>Mirror Driver</Caption><CurrentRefreshRate type="uint32">0</CurrentRefreshRate></Win32_VideoController>,
            <Win32_VideoController><Caption>Second Head</Caption><CurrentRefreshRate type="uint32">75</CurrentRefreshRate></Win32_VideoController>,
            <Win32_VideoConfiguration><AdapterDescription>unused</AdapterDescription><InstalledDisplayDrivers>vga</InstalledDisplayDrivers></Win32_VideoConfiguration>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetVideo()

        Dim rows = ds.Video.Cast(Of SOSOSDataSet.VideoRow).ToList
        Assert.Equal({"0 Acme Graphics 9000", "1 Second Head"}, rows.Select(Function(r) r.Video_ID & " " & r.Video))
        ' Scan mode 4 reads as Non-Interlaced, and the resolution joins width and height with an
        ' x.
        Assert.Equal({TestEnv.ID, "Non-Interlaced", "8.15.10.2702", "1280x1024"}, {rows(0).ID_Video, rows(0).Video_ScanMode, rows(0).Video_Driver, rows(0).Video_Resolution})
        ' AdapterRAM 134217728 bytes is 128 MB. The configuration's "vga" driver is ignored while
        ' a controller is found.
        Assert.Equal({60, 128, 32}, {rows(0).Video_Frequency, rows(0).Video_AdapterRAM, rows(0).Video_ColorDepth})
        Assert.Equal(75, rows(1).Video_Frequency)
    End Sub

    <Fact>
    Public Sub VideoFallsBackToVideoConfiguration()
        ' With no Win32_VideoController, the single row comes from the configuration, and its text
        ' scan mode is kept as it is.
        UseRepository(<Win32_VideoConfiguration><AdapterDescription>Old VGA</AdapterDescription><RefreshRate type="uint32">70</RefreshRate><ScanMode>Interlaced</ScanMode>
                          <InstalledDisplayDrivers>vga.drv</InstalledDisplayDrivers><HorizontalResolution type="uint32">640</HorizontalResolution>
                          <VerticalResolution type="uint32">480</VerticalResolution><BitsPerPixel type="uint32">4</BitsPerPixel></Win32_VideoConfiguration>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetVideo()

        Dim r = ds.Video.Cast(Of SOSOSDataSet.VideoRow).Single
        Assert.Equal({TestEnv.ID, "Old VGA", "Interlaced", "vga.drv", "640x480"}, {r.ID_Video, r.Video, r.Video_ScanMode, r.Video_Driver, r.Video_Resolution})
        Assert.Equal({0, 70, 4}, {r.Video_ID, r.Video_Frequency, r.Video_ColorDepth})
    End Sub

    <Fact>
    Public Sub MonitorNamedAndSizedFromEdidInRegistry()
        ' The ampersands in the PnP ID are XML-escaped; unescaped, it is the same ID under which
        ' SetEdid stores the data below.
        UseRepository(<Win32_DesktopMonitor><MonitorType>Default Monitor</MonitorType><PnPDeviceID>DISPLAY\ACM0042\4&amp;1234&amp;0&amp;UID0</PnPDeviceID></Win32_DesktopMonitor>,
                      <Win32_DesktopMonitor><MonitorType>Generic Television</MonitorType></Win32_DesktopMonitor>)
        ' Detailed timing at 54 with 520 x 325 mm, then the model (FC) and a text (FE) descriptor.
        Dim e As Byte() = Edid(72, &HFC, "ACME 24W", 90, &HFE, "SN0042")
        ' A nonzero byte 54 marks a detailed timing. Bytes 66 and 67 hold the low eight bits of
        ' width and height and byte 68 their high nibbles, so 0x208 = 520 and 0x145 = 325.
        e(54) = 1 : e(66) = 8 : e(67) = 69 : e(68) = &H21
        SetEdid("DISPLAY\ACM0042\4&1234&0&UID0", e)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetMonitor()

        Dim rows = ds.Monitor.Cast(Of SOSOSDataSet.MonitorRow).ToList
        ' The name puts the FE text first and the FC model second; the television, which has no
        ' PnP ID, keeps its type as its name.
        Assert.Equal({"0 SN0042 ACME 24W", "1 Generic Television"}, rows.Select(Function(r) r.Monitor_ID & " " & r.Monitor))
        ' 520 x 325 mm has a diagonal of 613.2 mm, which is 24.14 inches, shown as 24.1.
        Assert.Equal(24.1, rows(0).Monitor_Size)
        Assert.True(rows(1).IsMonitor_SizeNull)
        Assert.All(rows, Sub(r) Assert.Equal(TestEnv.ID, r.ID_Monitor))
    End Sub

    <Fact>
    Public Sub MonitorEdidSkipsBlankOrShortDataAndSizesFromCentimetres()
        UseRepository()
        ' An all-zero EDID has no header and a 128-byte one is short, so both rows keep their name
        ' and get no size.
        SetEdid("DISPLAY\BLANK\1", New Byte(255) {})
        SetEdid("DISPLAY\SHORT\1", Edid().Take(128).ToArray)
        ' No detailed timing (byte 54 is 0): bytes 21 and 22 give 52 x 32 cm; no text descriptor.
        Dim e As Byte() = Edid()
        ' 52 x 32 cm has a diagonal of 61.06 cm, which is 24.04 inches, hence 24.0 for both rows
        ' that read this EDID.
        e(21) = 52 : e(22) = 32
        SetEdid("DISPLAY\ACM0052\1", e)
        Dim ds As New SOSOSDataSet
        ' The rows come from NewMonitorRow but are never added to the table, because Monitor_EDID
        ' only needs a row to fill in.
        Dim rows = Enumerable.Range(0, 4).Select(Function(i) ds.Monitor.NewMonitorRow).ToList
        rows(0).Monitor = "Default Monitor" : rows(1).Monitor = "Default Monitor"
        rows(2).Monitor = "Plug and Play Monitor" : rows(3).Monitor = "Acme Wide"

        Misc.Monitor_EDID(Registry.LocalMachine, "DISPLAY\BLANK\1", rows(0))
        Misc.Monitor_EDID(Registry.LocalMachine, "DISPLAY\SHORT\1", rows(1))
        Misc.Monitor_EDID(Registry.LocalMachine, "DISPLAY\ACM0052\1", rows(2))
        ' The same EDID is read twice. The generic "Plug and Play Monitor" name gives way to the
        ' device part of the ID, while "Acme Wide" is kept.
        Misc.Monitor_EDID(Registry.LocalMachine, "DISPLAY\ACM0052\1", rows(3))

        Assert.Equal({"Default Monitor", "Default Monitor", "ACM0052", "Acme Wide"}, rows.Select(Function(r) r.Monitor))
        Assert.True(rows(0).IsMonitor_SizeNull And rows(1).IsMonitor_SizeNull)
        Assert.Equal(24.0, rows(2).Monitor_Size)
        Assert.Equal(24.0, rows(3).Monitor_Size)
    End Sub

    <Fact>
    Public Sub MouseTypeAndPortFromCodes()
        ' PointingType 3, 7 and 1 read as Mouse, Touch Pad and Other; DeviceInterface 4, 162 and
        ' 99 read as PS/2, USB and Unknown.
        UseRepository(
            <Win32_PointingDevice><Description>PS/2 Compatible Mouse</Description><PointingType type="uint16">3</PointingType><NumberOfButtons type="uint8">3</NumberOfButtons>
                <DeviceInterface type="uint16">4</DeviceInterface></Win32_PointingDevice>,
            <Win32_PointingDevice><Description>HID Touch Pad</Description><PointingType type="uint16">7</PointingType><NumberOfButtons type="uint8">2</NumberOfButtons>
                <DeviceInterface type="uint16">162</DeviceInterface></Win32_PointingDevice>,
            <Win32_PointingDevice><Description>Pen</Description><PointingType type="uint16">1</PointingType><DeviceInterface type="uint16">99</DeviceInterface></Win32_PointingDevice>)
        Dim ds As SOSOSDataSet = Nothing
        NewSnoop(ds).GetMouse()

        ' The pen has no NumberOfButtons and shows 0.
        Assert.Equal({"0 PS/2 Compatible Mouse Mouse 3 PS/2", "1 HID Touch Pad Touch Pad 2 USB", "2 Pen Other 0 Unknown"},
                     ds.Mouse.Cast(Of SOSOSDataSet.MouseRow).Select(Function(r) r.Mouse_ID & " " & r.Mouse & " " & r.Mouse_Type & " " & r.Mouse_Buttons & " " & r.Mouse_Port))
        Assert.All(ds.Mouse.Cast(Of SOSOSDataSet.MouseRow), Sub(r) Assert.Equal(TestEnv.ID, r.ID_Mouse))
    End Sub

    <Fact>
    Public Sub EachSectionAddsErrorRowAndLogsWhenWmiFails()
        UseRepository()
        ' After ClearErrorLog the log file is absent, as the next test checks, so the text read
        ' below holds only this test's entries.
        Dim log As String = ClearErrorLog()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewSnoop(ds)
        ' The computer's repository disappears: every WMI call now fails as for an unreachable PC.
        Environment.SetEnvironmentVariable("SOSOS_WMI_REPOSITORY", Path.Combine(Drive, "none"))
        s.GetPC() : s.GetBIOS() : s.GetCPU() : s.GetMemory() : s.GetMonitor()
        s.GetSystemInfo() : s.GetMotherboard() : s.GetMouse() : s.GetOS() : s.GetVideo()

        ' Memory, Monitor, Mouse and Video pick their error row by -1 in a numeric column; each of
        ' the other sections has a single row.
        Dim messages As New Dictionary(Of String, String) From {
            {"PC", ds.PC.Cast(Of SOSOSDataSet.PCRow).Single.PC},
            {"BIOS", ds.BIOS.Cast(Of SOSOSDataSet.BIOSRow).Single.BIOS},
            {"CPU", ds.CPU.Cast(Of SOSOSDataSet.CPURow).Single.CPU},
            {"Memory", ds.Memory.Cast(Of SOSOSDataSet.MemoryRow).Single(Function(r) r.Memory = -1).Memory_Type},
            {"Monitor", ds.Monitor.Cast(Of SOSOSDataSet.MonitorRow).Single(Function(r) r.Monitor_ID = -1).Monitor},
            {"SystemInfo", ds.SystemInfo.Cast(Of SOSOSDataSet.SystemInfoRow).Single.System_Manufacturer},
            {"Motherboard", ds.Motherboard.Cast(Of SOSOSDataSet.MotherboardRow).Single.Motherboard},
            {"Mouse", ds.Mouse.Cast(Of SOSOSDataSet.MouseRow).Single(Function(r) r.Mouse_ID = -1).Mouse},
            {"OS", ds.OS.Cast(Of SOSOSDataSet.OSRow).Single.OS},
            {"Video", ds.Video.Cast(Of SOSOSDataSet.VideoRow).Single(Function(r) r.Video_ID = -1).Video}}
        Dim text As String = File.ReadAllText(log)
        For Each m In messages
            ' Each error row's text starts with the RPC message, and the log names each table at
            ' the Errors level.
            Assert.StartsWith("Error: The RPC server is unavailable.", m.Value)
            Assert.Contains("Table: " & m.Key & vbCrLf & "DetailLevel: Errors" & vbCrLf, text)
        Next
    End Sub

    <Fact>
    Public Sub ErrorLogWritesEachInnerExceptionAtLevelAndNothingBelowIt()
        Dim log As String = ClearErrorLog()
        ' ErrorLogLevel is a shared setting, so Finally puts it back to Full whatever the asserts
        ' do.
        Global.SOSOS.My.MySettings.Default.Item("ErrorLogLevel") = "Errors"
        Try
            ' A Full-level entry is more detailed than the Errors setting allows, so nothing is
            ' written and no log file appears.
            Misc.ErrorLog(New ApplicationException("detail"), "", "Disks", Misc.ErrLogLevel.Full)
            Assert.False(File.Exists(log))

            Misc.ErrorLog(New ApplicationException("outer", New IOException("inner")), "PC2", "OS", Misc.ErrLogLevel.Errors)
            Dim text As String = File.ReadAllText(log)
            Assert.Contains("PCName: PC2" & vbCrLf & "RemoteFrom: " & Environment.MachineName & vbCrLf, text)
            Assert.Contains("Table: OS" & vbCrLf & "DetailLevel: Errors" & vbCrLf & "Exception: System.ApplicationException" & vbCrLf & "Error: outer" & vbCrLf, text)
            ' The inner exception gets its own Exception and Error lines after the outer one.
            Assert.Contains("Exception: System.IO.IOException" & vbCrLf & "Error: inner" & vbCrLf, text)
            Assert.DoesNotContain("detail", text)
        Finally
            Global.SOSOS.My.MySettings.Default.Item("ErrorLogLevel") = "Full"
        End Try
    End Sub

    ''' <summary>
    ''' The last hex digits of the ID carry family and model. 000006E8 is family 6, model 14 (E),
    ''' which has no name, so the generic text comes back; an unknown vendor gives an empty string.
    ''' </summary>
    <Theory>
    <InlineData("GenuineIntel", "BFEBFBFF00000513", "Pentium")>
    <InlineData("GenuineIntel", "BFEBFBFF00000543", "Pentium MMX")>
    <InlineData("GenuineIntel", "BFEBFBFF000006D8", "Pentium M")>
    <InlineData("GenuineIntel", "BFEBFBFF000006E8", "Intel Family 6, model 14")>
    <InlineData("GenuineIntel", "BFEBFBFF00000F29", "Pentium 4")>
    <InlineData("AuthenticAMD", "0383FBFF00000681", "Athlon XP")>
    <InlineData("AuthenticAMD", "0383FBFF000005B0", "AMD Family 5, model 11")>
    <InlineData("CentaurHauls", "0383FBFF00000690", "WinChip 3")>
    <InlineData("RiseRiseRise", "0383FBFF00000520", "mP6")>
    <InlineData("GenuineTMx86", "0383FBFF00000F20", "Transmeta TM8x00")>
    <InlineData("Acme", "0383FBFF00000680", "")>
    Public Sub GetCPUTypeNamesVendorFamilyAndModel(vendor As String, id As String, expected As String)
        Assert.Equal(expected, Misc.GetCPUType(vendor, id))
    End Sub

    ''' <summary>
    ''' The expected speeds are whole multiples: 2933 = 22 × 133.33, 1833 = 11 × 166.67 and 2667 = 8
    ''' × 333.33. With 400, 533 and 800 the results 2100, 2400 and 3200 are multiples of a quarter
    ''' of the bus, and 250 at 100 gives 200, not 300.
    ''' </summary>
    <Theory>
    <InlineData(0, 133, 0)>
    <InlineData(2993, 133, 2933)>
    <InlineData(1833, 166, 1833)>
    <InlineData(250, 100, 200)>
    <InlineData(2100, 400, 2100)>
    <InlineData(2394, 533, 2400)>
    <InlineData(3192, 800, 3200)>
    <InlineData(2667, 333, 2667)>
    Public Sub RoundCPUSpeedRoundsToMultipleOfBusSpeed(raw As Integer, divisor As Integer, expected As Integer)
        Assert.Equal(expected, Misc.RoundCPUSpeed(raw, divisor))
    End Sub

    <Fact>
    Public Sub DataTableSortOrdersByColumnsAndKeepsRowStates()
        Dim dt As New DataTable
        dt.Columns.Add("Category") : dt.Columns.Add("Name")
        dt.Rows.Add("USB", "Hub") : dt.Rows.Add("Disk", "B")
        ' AcceptChanges marks the first two rows Unchanged, so only the row added afterwards is
        ' Added, and the sort must carry each state over.
        dt.AcceptChanges()
        dt.Rows.Add("Disk", "A")

        Misc.DataTableSort(dt, "Category, Name")

        Assert.Equal({"Disk A Added", "Disk B Unchanged", "USB Hub Unchanged"},
                     dt.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r.RowState.ToString))
    End Sub
End Class
