' Gathers a PC's machine, operating-system and network settings from WMI, the registry, Active
' Directory and the file system, and stores them as rows in the shared dataset ds. Each method
' points the shared wmi object at a new class by resetting Path.RelativePath before each query, so
' every query depends on that reset. Each method also copies summary values into ds.SOS(0), which
' must already exist. On any exception a method adds a placeholder row whose text column begins
' with "Error: " and logs through ErrorLog, so a failed collection still leaves a row.
' GetNetConfig reads ds.NetAdapter at the same positions as ds.NetConfig, so both tables must
' already be filled in matching order.
Imports System.Management

Partial Public Class Snoop : Implements IDisposable


#Region " Private Variables "

    ' Private variables

#End Region

#Region " Config Related Functions "

    Public Sub GetPC()

        ' Win32_ComputerSystem - PC

        Try
            ' The row is built up across every step below and added only at the end. If anything
            ' throws, this partial row is dropped and the handler builds a fresh error row
            ' instead.
            Dim pc_row As SOSOSDataSet.PCRow = ds.PC.NewPCRow
            pc_row.ID_PC = ID
            ' Starts empty so that the dotted-name checks further down fail when no domain or
            ' workgroup is found.
            Dim PC_DomainName As String = ""

            Dim mo As ManagementObject

            wmi.Path.RelativePath = "Win32_ComputerSystem"
            ' Every instance overwrites the same columns, so with several instances the last one
            ' wins.
            For Each mo In wmi.GetInstances()
                pc_row.PC = Left(mo("Name").ToString, ds.PC.PCColumn.MaxLength)
                pc_row.PC_Timezone = mo("CurrentTimeZone")
                ' When WMI gives no DomainRole, the workgroup name comes from the VNETSUP registry
                ' value instead, upper-cased. The key is closed whether or not the value exists.
                If IsNothing(mo("DomainRole")) Then
                    Dim k As Microsoft.Win32.RegistryKey
                    k = reg_hklm.OpenSubKey("System\CurrentControlSet\Services\VxD\VNETSUP", False)
                    If Not IsNothing(k) AndAlso Not IsNothing(k.GetValue("Workgroup")) Then
                        PC_DomainName = k.GetValue("Workgroup").ToString.ToUpper
                    End If
                    If Not IsNothing(k) Then k.Close()
                Else
                    PC_DomainName = mo("Domain").ToString
                    ' A domain name with no dot is only a short name. For roles other than 0 and
                    ' 2, which are the two workgroup entries in the table below, the Tcpip Domain
                    ' value replaces it, but only when that value is non-empty.
                    If PC_DomainName.IndexOf(".") < 0 And DomainRole <> 0 And DomainRole <> 2 Then
                        'Domain membership not reported properly in WMI. Get IP Domain membership from registry
                        Dim k As Microsoft.Win32.RegistryKey
                        k = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", False)
                        If Not IsNothing(k) AndAlso Not IsNothing(k.GetValue("Domain")) Then
                            Dim pcds As String = k.GetValue("Domain").ToString
                            If pcds <> "" Then PC_DomainName = pcds
                        End If
                        If Not IsNothing(k) Then k.Close()
                    End If
                End If
                pc_row.PC_DomainName = Left(PC_DomainName, ds.PC.PC_DomainNameColumn.MaxLength)

                ' Choose is 1-based, hence the +1. For example, DomainRole 3 selects the fourth
                ' item, "Domain Server". A value outside 0 to 5 makes Choose return Nothing, so
                ' ToString throws and the outer handler records an error row.
                pc_row.PC_DomainRole = Choose(DomainRole + 1, "WorkGroup", "Domain Member", "WorkGroup Server", _
                                   "Domain Server", "BDC", "PDC").ToString
                pc_row.PC_NetServices = mo("NetworkServerModeEnabled")
            Next

            ' Stays False when the TimeZoneInformation key is missing.
            pc_row.PC_DSTEnabled = False
            Dim reg As Microsoft.Win32.RegistryKey
            'Native windows command for DST is: System.TimeZone.CurrentTimeZone.IsDaylightSavingTime(DateTime)
            reg = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Control\TimeZoneInformation", False)

            If Not IsNothing(reg) Then
                Dim DaylightBias As Object = reg.GetValue("DaylightBias", 0)
                ' DaylightBias may be stored as binary or as a number. For binary data only the
                ' first byte is tested. A missing value yields the default 0, which gives False.
                If DaylightBias.GetType Is GetType(Byte()) Then
                    pc_row.PC_DSTEnabled = CType(DaylightBias, Byte())(0) <> 0
                Else
                    pc_row.PC_DSTEnabled = CBool(DaylightBias)
                End If
                reg.Close()
            End If

            Dim GetDSPath As Boolean = False

            ' The directory lookup runs only for non-workgroup roles whose domain name contains a
            ' dot.
            If DomainRole <> 0 And DomainRole <> 2 And PC_DomainName.IndexOf(".") > 0 Then

                Dim rootDSE As New DirectoryServices.DirectoryEntry
                Dim DomainName As String = ""
                Dim ds_array() As String

                Try
                    ds_array = PC_DomainName.Split(".")
                    ' Turns a dotted name into a DN: "a.b.c" becomes "DC=a,DC=b,DC=c".
                    Dim Path As String = "DC=" & Join(ds_array, ",DC=")
                    rootDSE.Path = "LDAP://CN=Partitions,CN=Configuration," & Path
                    ' Walks the crossRef entries under the configuration Partitions container and
                    ' takes the NetBIOS name of the entry whose nCName matches the domain DN,
                    ' comparing case-insensitively.
                    For Each child As DirectoryServices.DirectoryEntry In rootDSE.Children
                        If child.Properties("nCName").Value.ToString.ToLower = Path.ToLower Then
                            DomainName = child.Properties("nETBIOSName").Value.ToString
                            GetDSPath = True
                            Exit For
                        End If
                    Next child
                Catch ex As System.Runtime.InteropServices.COMException
                    ' When the directory cannot be reached, the NetBIOS name is taken as the first
                    ' label, upper-cased and cut to 14 characters. GetDSPath is still set, so the
                    ' AD path lookups below are still attempted.
                    DomainName = Left(PC_DomainName.Split(".")(0).ToUpper, 14)
                    GetDSPath = True
                End Try

                ' If no partition matched, the column stays null and GetDSPath stays False.
                If DomainName <> "" Then pc_row.PC_DomainNameNB = DomainName

            End If

            wmi.Path.RelativePath = "Win32_OperatingSystem"
            For Each mo In wmi.GetInstances()
                If Not IsNothing(mo("LastBootUpTime")) Then pc_row.PC_LastBoot = ManagementDateTimeConverter.ToDateTime(mo("LastBootUpTime").ToString)
            Next

            Dim LastLoginFile As String = My.Settings.LastLoginFile
            If LastLoginFile <> "" Then
                ' A leading "C:" is removed so the path can be placed under SystemDrive on
                ' RemotePC. For example, "C:\x\y.log" becomes SystemDrive & "\x\y.log". A path
                ' with another drive letter is left unchanged.
                If LastLoginFile.ToUpper.StartsWith("C:") And LastLoginFile.Length > 2 Then _
                LastLoginFile = LastLoginFile.Substring(2)
                If IO.File.Exists(ConvUNC(RemotePC, SystemDrive & LastLoginFile)) Then
                    pc_row.PC_LastLogin = IO.File.GetLastWriteTime(ConvUNC(RemotePC, SystemDrive & LastLoginFile))
                End If
            End If

            ' Each Win32_Desktop instance counts as one user, with no further filtering.
            Dim CNTnumUsers As Integer = 0
            wmi.Path.RelativePath = "Win32_Desktop"
            For Each mo In wmi.GetInstances
                CNTnumUsers += 1
            Next
            pc_row.PC_NumUsers = CNTnumUsers

            Dim ChassisTypesStr As String = ""
            wmi.Path.RelativePath = "Win32_SystemEnclosure"
            For Each mo In wmi.GetInstances
                Dim ChassisTypes() As UInt16
                ChassisTypes = mo("ChassisTypes")
                ' ChassisTypes is an array, and each code is mapped through the 1-based table and
                ' joined with ", ". For example, codes {3, 10} give "Desktop, Notebook". Codes
                ' outside 1 to 24 make Choose return Nothing, so If falls back to the number as
                ' text.
                For Each CNType As UInt16 In ChassisTypes
                    If ChassisTypesStr <> "" Then ChassisTypesStr = ChassisTypesStr & ", "
                    ChassisTypesStr = ChassisTypesStr & If(Choose(Convert.ToInt32(CNType), "Other", "Unknown", _
                          "Desktop", "Low Profile", "Pizza Box", "Mini Tower", "Tower", "Portable", "Laptop", _
                          "Notebook", "Hand Held", "Docking Station", "All in One", "Sub Notebook", "Space Saving", _
                          "Lunch Box", "Main System", "Expansion", "SubChassis", "Bus Expansion", "Peripheral", _
                          "Storage", "Rank Mount", "Sealed"), CNType.ToString).ToString
                Next
            Next
            pc_row.PC_ChassisType = Left(ChassisTypesStr, ds.PC.PC_ChassisTypeColumn.MaxLength)


            ' The Group Policy state key is tried first. An LDAP search for the computer object is
            ' used only when that leaves PC_ADPath null.
            If GetDSPath Then
                Dim k As Microsoft.Win32.RegistryKey
                k = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Group Policy\State\Machine", False)
                If Not IsNothing(k) AndAlso Not IsNothing(k.GetValue("Distinguished-Name")) Then
                    pc_row.PC_ADPath = Left(k.GetValue("Distinguished-Name").ToString, ds.PC.PC_ADPathColumn.MaxLength)
                End If
                If Not IsNothing(k) Then k.Close()

                If pc_row.IsPC_ADPathNull Then
                    ' Second Try
                    Try
                        Using de As New System.DirectoryServices.DirectoryEntry("LDAP://" & PC_DomainName)
                            ' Escapes the characters that have special meaning in LDAP search
                            ' filters, so the machine name is matched literally.
                            Dim SafeName As String = MachineName.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29")
                            Using ds_domain As New System.DirectoryServices.DirectorySearcher(de, "(&(objectclass=computer)(cn=" & SafeName & "))")
                                Dim s As System.DirectoryServices.SearchResult = ds_domain.FindOne()
                                If Not IsNothing(s) Then
                                    pc_row.PC_ADPath = Left(s.Properties("distinguishedName")(0).ToString, ds.PC.PC_ADPathColumn.MaxLength)
                                End If
                            End Using
                        End Using
                    Catch ex As System.Runtime.InteropServices.COMException
                        ' Ignore aftwards
                    End Try
                End If
            End If


            ' An already known SID takes precedence. Otherwise only roles above 3 (BDC or PDC in
            ' the role table) that have an AD path read objectSid. The last dash-separated part,
            ' the relative ID, is dropped, leaving the domain SID. For example,
            ' S-1-5-21-x-y-z-1000 becomes S-1-5-21-x-y-z.
            If SID <> "" Then
                pc_row.PC_SID = SID

            ElseIf DomainRole > 3 And Not pc_row.IsPC_ADPathNull Then

                'Get DS Computer Object SID
                Try
                    Dim entry As New System.DirectoryServices.DirectoryEntry("LDAP://" & pc_row.PC_ADPath)
                    Dim SIDbyte() As Byte = CType(entry.Properties("objectSid").Value, Byte())
                    Dim SIDstr() As String = SIDtoString(SIDbyte).Split("-")
                    ReDim Preserve SIDstr(UBound(SIDstr) - 1)
                    pc_row.PC_SID = Join(SIDstr, "-")
                Catch ex As System.Runtime.InteropServices.COMException
                    ' not found or LDAP not available
                End Try

            End If

            ' The server comment comes from lanmanserver when that key exists. Otherwise it comes
            ' from the VNETSUP comment value.
            reg = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Services\lanmanserver\parameters", False)
            If IsNothing(reg) Then
                reg = reg_hklm.OpenSubKey("System\CurrentControlSet\Services\VxD\VNETSUP", False)
                If Not IsNothing(reg) AndAlso Not IsNothing(reg.GetValue("comment")) Then
                    pc_row.PC_Comment = Left(reg.GetValue("comment").ToString, ds.PC.PC_CommentColumn.MaxLength)
                End If
                If Not IsNothing(reg) Then reg.Close()
            Else
                If Not IsNothing(reg.GetValue("srvcomment")) Then
                    pc_row.PC_Comment = Left(reg.GetValue("srvcomment").ToString, ds.PC.PC_CommentColumn.MaxLength)
                End If
                reg.Close()
            End If

            reg = reg_hklm.OpenSubKey("HARDWARE\RESOURCEMAP\Hardware Abstraction Layer", False)
            If Not IsNothing(reg) Then
                ' Only the first subkey name is kept. A key with no subkeys makes the index throw,
                ' which the outer handler turns into an error row.
                pc_row.PC_HAL = Left(reg.GetSubKeyNames()(0), ds.PC.PC_HALColumn.MaxLength)
                reg.Close()
            End If

            Dim FileName As String
            ' The join date is first taken from the creation time of netlogon.ftl. It is
            ' overwritten below by the SYSVOL folder's creation time when that folder exists, so
            ' SYSVOL wins.
            FileName = ConvUNC(RemotePC, SystemRoot & "\system32\config\netlogon.ftl")
            If IO.File.Exists(FileName) Then pc_row.PC_JoinedDomain = IO.File.GetCreationTime(FileName)

            reg = reg_hklm.OpenSubKey("System\CurrentControlSet\Services\Netlogon\Parameters", False)
            If Not IsNothing(reg) Then
                FileName = reg.GetValue("SYSVOL", "").ToString
                If FileName <> "" Then
                    FileName = ConvUNC(RemotePC, FileName)
                    If IO.Directory.Exists(FileName) Then pc_row.PC_JoinedDomain = IO.Directory.GetCreationTime(FileName)
                End If
                reg.Close()
            End If

            ' Copies summary fields into the first SOS row. The comment is copied only when
            ' present, so an existing value is not cleared.
            ds.SOS(0).PC_Domain = pc_row.PC_DomainName
            If Not pc_row.IsPC_CommentNull Then ds.SOS(0).PC_Comment = pc_row.PC_Comment
            ds.SOS(0).Net_Services = pc_row.PC_NetServices


            ' Reached only when every step above succeeded; otherwise the handler adds the error
            ' row instead.
            ds.PC.AddPCRow(pc_row)

        Catch ex As Exception

            ' The error row sets the ID and both flags, and puts the message in the PC column, cut
            ' to fit.
            Dim pc_row As SOSOSDataSet.PCRow = ds.PC.NewPCRow
            pc_row.ID_PC = ID
            pc_row.PC_DSTEnabled = False
            pc_row.PC_NetServices = False
            pc_row.PC = Left("Error: " & ex.Message, ds.PC.PCColumn.MaxLength)
            ds.PC.AddPCRow(pc_row)

            Call ErrorLog(ex, MachineName, "PC", Misc.ErrLogLevel.Errors)

        End Try

    End Sub

    ''' <summary>
    ''' Adds one OS row per Win32_OperatingSystem instance and writes the OS summary and build into
    ''' ds.SOS(0); the last instance's values remain.
    ''' </summary>
    Public Sub GetOS()

        Dim OSName As String
        Dim OSVersion As String

        Try
            Dim p As Integer

            Dim mo As ManagementObject
            wmi.Path.RelativePath = "Win32_OperatingSystem"
            For Each mo In wmi.GetInstances()
                Dim os_row As SOSOSDataSet.OSRow = ds.OS.NewOSRow
                os_row.ID_OS = ID

                ' Name holds several parts separated by "|". The text before the first "|" is the
                ' product name, and Caption is used when there is no separator.
                p = InStr(mo("Name").ToString, "|")
                If p > 0 Then
                    OSName = Left(mo("Name").ToString, p - 1)
                Else
                    OSName = mo("Caption").ToString
                End If

                OSVersion = ""
                If Not IsNothing(mo("csdversion")) Then OSVersion = mo("csdversion").ToString

                Dim s As String
                ' Trim removes the trailing space left when csdversion is empty.
                s = Left(Trim(OSName & " " & OSVersion), ds.OS.OSColumn.MaxLength)
                os_row.OS = s
                os_row.OS_Version = Left(mo("Version").ToString, ds.OS.OS_VersionColumn.MaxLength)

                If Not IsNothing(mo("installdate")) Then os_row.OS_InstallDate = ManagementDateTimeConverter.ToDateTime(mo("installdate").ToString)
                ' registereduser and SerialNumber are read without a null check, so a missing
                ' value throws and leads to the error row.
                os_row.OS_RegUser = Left(mo("registereduser").ToString, ds.OS.OS_RegUserColumn.MaxLength)
                If Not IsNothing(mo("organization")) Then _
                os_row.OS_Organization = Left(mo("organization").ToString, ds.OS.OS_OrganizationColumn.MaxLength)
                os_row.OS_SerialNumber = Left(mo("SerialNumber").ToString, ds.OS.OS_SerialNumberColumn.MaxLength)

                ' NT names also get OSVer formatted as "0.0", so 4 becomes "4.0". In both branches
                ' "Microsoft " is dropped and "Service Pack 6" is shortened to "SP 6".
                If OSName.StartsWith("Microsoft Windows NT") Then
                    ds.SOS(0).OS = Left(Replace(OSName, "Microsoft ", "") & " " & _
                    Format(OSVer, "0.0") & " " & _
                    Trim(Replace(OSVersion, "Service Pack", "SP")), ds.OS.OSColumn.MaxLength)
                Else
                    ds.SOS(0).OS = Left(Replace(OSName, "Microsoft ", "") & " " & _
                    Trim(Replace(OSVersion, "Service Pack", "SP")), ds.OS.OSColumn.MaxLength)
                End If
                ds.SOS(0).OS_Build = os_row.OS_Version

                ds.OS.AddOSRow(os_row)
            Next
        Catch ex As Exception

            ' Rows added in earlier loop passes stay in the table; the error row is added after
            ' them.
            Dim os_row As SOSOSDataSet.OSRow = ds.OS.NewOSRow
            os_row.ID_OS = ID
            os_row.OS = Left("Error: " & ex.Message, ds.OS.OSColumn.MaxLength)
            ds.OS.AddOSRow(os_row)

            Call ErrorLog(ex, MachineName, "OS", Misc.ErrLogLevel.Errors)

        End Try

    End Sub

    ''' <summary>
    ''' Adds a NetConfig row for each WMI adapter configuration whose Index appears in Netcard. It
    ''' then fills the SOS network summary from the first configuration that has a usable IP
    ''' address.
    ''' </summary>
    Public Sub GetNetConfig()

        ' Win32_NetworkAdapterConfiguration - NetConfig

        If Netcard.Length < 0 Then Exit Sub

        Try

            Dim mo As ManagementObject

            Dim n As Integer

            wmi.Path.RelativePath = "Win32_NetworkAdapterConfiguration"
            For Each mo In wmi.GetInstances
                ' Each configuration is compared against every entry in Netcard. A match keeps
                ' that index in NetConfig_ID.
                For n = 0 To UBound(Netcard)
                    If Convert.ToInt32(mo("Index")) = Netcard(n) Then

                        Dim netconfig_row As SOSOSDataSet.NetConfigRow = ds.NetConfig.NewNetConfigRow
                        netconfig_row.ID_NetConfig = ID
                        netconfig_row.NetConfig_ID = Netcard(n)
                        ' A caption such as "[00000001] NIC" has "] " at position 10, so Mid
                        ' starts at 12 and yields "NIC". p is capped at MaxLength-2 so the start
                        ' position stays bounded.
                        Dim p As Integer = InStr(mo("Caption").ToString, "] ")
                        If p > 0 Then
                            p = IIf(p > ds.NetConfig.NetConfigColumn.MaxLength - 2, ds.NetConfig.NetConfigColumn.MaxLength - 2, p)
                            netconfig_row.NetConfig = Mid(mo("Caption").ToString, p + 2, ds.NetConfig.NetConfigColumn.MaxLength)
                        Else
                            netconfig_row.NetConfig = Left(mo("Description").ToString, _
                                                    ds.NetConfig.NetConfigColumn.MaxLength)
                        End If

                        ' Defaults to False when WMI gives no DHCP value.
                        netconfig_row.NetConfig_DHCP = False
                        If Not IsNothing(mo("DHCPEnabled")) Then netconfig_row.NetConfig_DHCP = mo("DHCPEnabled")

                        ' These WMI array properties can be null or empty. Only the first entry is
                        ' stored, after Format_IP.
                        If Not IsNothing(mo("IPAddress")) AndAlso UBound(CType(mo("IPAddress"), String())) >= 0 Then
                            netconfig_row.NetConfig_IP = Format_IP(CType(mo("IPAddress"), String())(0))

                        End If

                        If Not IsNothing(mo("IPSubnet")) AndAlso UBound(CType(mo("IPSubnet"), String())) >= 0 Then
                            netconfig_row.NetConfig_Subnet = Format_IP(CType(mo("IPSubnet"), String())(0))
                        End If

                        If Not IsNothing(mo("DefaultIPGateway")) AndAlso UBound(CType(mo("DefaultIPGateway"), String())) >= 0 Then
                            netconfig_row.NetConfig_Router = Format_IP(CType(mo("DefaultIPGateway"), String())(0))
                        End If

                        If Not IsNothing(mo("DNSHostName")) Then netconfig_row.NetConfig_DNSName = _
                        Left(mo("DNSHostName").ToString, ds.NetConfig.NetConfig_DNSNameColumn.MaxLength).ToLower

                        If Not IsNothing(mo("DNSDomain")) Then netconfig_row.NetConfig_DNSDomain = _
                        Left(mo("DNSDomain").ToString, ds.NetConfig.NetConfig_DNSDomainColumn.MaxLength)


                        If Not IsNothing(mo("DNSServerSearchOrder")) AndAlso UBound(CType(mo("DNSServerSearchOrder"), String())) >= 0 Then
                            netconfig_row.NetConfig_DNS1 = Format_IP(CType(mo("DNSServerSearchOrder"), String())(0))
                        End If

                        ' A second DNS server is stored only when the array has at least two
                        ' entries.
                        If Not IsNothing(mo("DNSServerSearchOrder")) AndAlso UBound(CType(mo("DNSServerSearchOrder"), String())) >= 1 Then
                            netconfig_row.NetConfig_DNS2 = Format_IP(CType(mo("DNSServerSearchOrder"), String())(1))
                        End If

                        If Not IsNothing(mo("WINSPrimaryServer")) Then netconfig_row.NetConfig_WINS1 = Format_IP(mo("WINSPrimaryServer").ToString)
                        If Not IsNothing(mo("WINSSecondaryServer")) Then netconfig_row.NetConfig_WINS2 = Format_IP(mo("WINSSecondaryServer").ToString)

                        ds.NetConfig.AddNetConfigRow(netconfig_row)
                    End If
                Next
            Next

            For n = 0 To ds.NetConfig.Count - 1
                If Not ds.NetConfig(n).IsNetConfig_IPNull AndAlso (ds.NetConfig(n).NetConfig_IP <> "000.000.000.000" And ds.NetConfig(n).NetConfig_IP.Length > 0) Then
                    Dim p As Integer = InStr(ds.NetAdapter(n).NetAdapter, " (")
                    ' A " (...)" suffix is cut only when it starts past the middle of the name.
                    ' For example, "Ethernet Adapter (Port 2)" has 25 characters and " (" at 17,
                    ' which is more than 12.5, so "Ethernet Adapter" is kept.
                    If p > ds.NetAdapter(n).NetAdapter.Length / 2 Then
                        ds.SOS(0).NetCard = Left(ds.NetAdapter(n).NetAdapter, p - 1)
                    Else
                        ds.SOS(0).NetCard = ds.NetAdapter(n).NetAdapter
                    End If
                    ds.SOS(0).IP_Address = ds.NetConfig(n).NetConfig_IP
                    ds.SOS(0).DHCP = ds.NetConfig(n).NetConfig_DHCP
                    ds.SOS(0).MAC_Address = ds.NetAdapter(n).NetAdapter_MAC
                    Exit For
                End If
            Next

        Catch ex As Exception
            ' The error row uses NetConfig_ID -1, a value no WMI Index takes, so it stays separate
            ' from real adapter rows.
            Dim netconfig_row As SOSOSDataSet.NetConfigRow = ds.NetConfig.NewNetConfigRow
            netconfig_row.ID_NetConfig = ID
            netconfig_row.NetConfig_ID = -1
            netconfig_row.NetConfig_DHCP = False
            netconfig_row.NetConfig = Left("Error: " & ex.Message, ds.NetConfig.NetConfigColumn.MaxLength)
            ds.NetConfig.AddNetConfigRow(netconfig_row)

            Call ErrorLog(ex, MachineName, "NetConfig", Misc.ErrLogLevel.Errors)

        End Try

    End Sub

#End Region

#Region " Other functions "

#End Region

End Class
