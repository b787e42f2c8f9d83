' Collects one machine's inventory into the shared typed dataset ds: installed Active Setup
' components, processor, per-profile desktop settings, Plug and Play devices, and disk and CD
' drives. Each Get method reads the registry through reg_hklm or reg_hku, or queries WMI by
' pointing the shared wmi object's Path.RelativePath at a class before enumerating it, so these
' calls must not run at the same time. Rows are tagged with ID and strings are cut to their column
' MaxLength. On an exception a method adds one "Error:" row to its table and calls ErrorLog
' instead of rethrowing. GetDisks reads the ds.SOS(0).SCSI flag that GetDevices sets, so
' GetDevices has to run first.
Imports System.Text
Imports System.IO
Imports System.Management
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.OracleClient
Imports ADODB
Imports SOSOS.Misc

Partial Public Class Snoop
    Implements IDisposable

    ''' <summary>
    ''' Adds a row for each Active Setup subkey that has a default value or a ComponentID, then an
    ''' MDAC row if msadco.dll exists, then sorts the table by Component and renumbers it.
    ''' </summary>
    Public Sub GetComponents()

        Dim Component, ComponentID As String
        Dim rowC As SOSOSDataSet.ComponentsRow
        Dim i As Integer
        Dim regComponents, regComponent As Microsoft.Win32.RegistryKey
        Dim ComponentName As String

        Try
            ' Provisional IDs start at 10000; they only need to be unique while rows are added,
            ' because every row is renumbered from 0 after the sort.
            i = 10000

            regComponents = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Active Setup\Installed Components", False)

            If Not IsNothing(regComponents) Then

                For Each ComponentName In regComponents.GetSubKeyNames

                    regComponent = regComponents.OpenSubKey(ComponentName, False)

                    ' Subkeys with no values are skipped and produce no row.
                    If regComponent.ValueCount > 0 Then

                        Component = "" : ComponentID = ""

                        If Not IsNothing(regComponent.GetValue("")) Then
                            Component = Left(regComponent.GetValue("").ToString, ds.Components.ComponentColumn.MaxLength)
                        End If

                        If Not IsNothing(regComponent.GetValue("ComponentID")) Then
                            ' ComponentID is cut to the Component_Name column length because that
                            ' is the column it is stored in.
                            ComponentID = Left(regComponent.GetValue("ComponentID").ToString, ds.Components.Component_NameColumn.MaxLength)
                        End If

                        ' A row is only created when at least one of the two names is non-empty.
                        If Component <> "" Or ComponentID <> "" Then

                            rowC = ds.Components.NewComponentsRow
                            rowC.ID_Component = ID
                            rowC.Component_ID = i
                            rowC.Component = Component
                            rowC.Component_Name = ComponentID
                            rowC.Component_Version = ""
                            If Not IsNothing(regComponent.GetValue("Version")) Then
                                ' Commas become dots, so a value such as "6,0,2900,5512" is stored
                                ' as "6.0.2900.5512".
                                rowC.Component_Version = Left(Replace(regComponent.GetValue("Version").ToString, ",", "."), ds.Components.Component_VersionColumn.MaxLength)
                                ' A binary registry value's ToString yields its type name
                                ' "System.Byte[]", so in that case the raw bytes are read again
                                ' and converted with ByteArrayToString.
                                If rowC.Component_Version = "System.Byte[]" Then
                                    Dim version_byte() As Byte
                                    version_byte = regComponent.GetValue("Version")
                                    ComponentName = ByteArrayToString(version_byte)
                                    rowC.Component_Version = Left(ComponentName, ds.Components.Component_VersionColumn.MaxLength)
                                End If
                            End If

                            ' With no default value, the ComponentID stands in as Component so the
                            ' sort key is not empty.
                            If Component = "" And ComponentID <> "" Then
                                rowC.Component = ComponentID
                            End If

                            ds.Components.AddComponentsRow(rowC)
                            i += 1

                        End If

                    End If

                    regComponent.Close()

                Next

                regComponents.Close()

            End If

            ' The path is built from SystemDrive and passed through ConvUNC with RemotePC before
            ' File.Exists checks it.
            ComponentName = ConvUNC(RemotePC, SystemDrive & "\Program Files\Common Files\System\msadc\msadco.dll")

            If File.Exists(ComponentName) Then

                rowC = ds.Components.NewComponentsRow
                rowC.ID_Component = ID
                rowC.Component_ID = i
                rowC.Component = "Microsoft Data Access Components"
                rowC.Component_Name = "MDAC"
                ' Only the first space-separated token of GetVersion's result is kept, e.g. "2.8.1
                ' (build)" becomes "2.8.1".
                rowC.Component_Version = Left(Split(GetVersion(ComponentName), " ")(0), ds.Components.Component_VersionColumn.MaxLength)
                ds.Components.AddComponentsRow(rowC)

            End If

            DataTableSort(ds.Tables("Components"), "Component")

            ' Renumbers from 0 in the table's post-sort order, overwriting the provisional
            ' 10000-based IDs.
            i = 0
            For Each rowC In ds.Components
                rowC.Component_ID = i
                i += 1
            Next

        Catch ex As Exception
            ' The error row is marked with Component_ID -1.
            rowC = ds.Components.NewComponentsRow
            rowC.ID_Component = ID
            rowC.Component_ID = -1
            rowC.Component = Left("Error: " & ex.Message, ds.Components.ComponentColumn.MaxLength)
            ds.Components.AddComponentsRow(rowC)
            ErrorLog(ex, MachineName, "Components", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Fills a single CPU row from all Win32_Processor instances. Each instance overwrites the same
    ''' fields, so name and speed come from the last instance counted, and CPU_Count is the number
    ''' of instances counted.
    ''' </summary>
    Public Sub GetCPU()

        Dim row_P As SOSOSDataSet.CPURow
        Dim P_Count, Speed As Integer
        Dim cpuMgmtObj As ManagementObject

        Try

            P_Count = 0
            row_P = ds.CPU.NewCPURow
            row_P.ID_CPU = ID

            wmi.Path.RelativePath = "Win32_Processor"

            For Each cpuMgmtObj In wmi.GetInstances

                ' From the second instance on, a ProcessorID of sixteen zeros ends the
                ' enumeration, so that instance and any later ones are not counted.
                If P_Count > 0 And Not IsNothing(cpuMgmtObj("ProcessorID")) Then
                    If cpuMgmtObj("ProcessorID").ToString = "0000000000000000" Then Exit For
                End If

                P_Count += 1

                ' Caption is used when Name is missing.
                If IsNothing(cpuMgmtObj("Name")) Then
                    row_P.CPU = Left(cpuMgmtObj("Caption").ToString.Trim, ds.CPU.CPUColumn.MaxLength)
                    row_P.CPU_Name = Left(cpuMgmtObj("Caption").ToString.Trim, ds.CPU.CPU_NameColumn.MaxLength)
                Else
                    row_P.CPU = Left(cpuMgmtObj("Name").ToString.Trim, ds.CPU.CPUColumn.MaxLength)
                    row_P.CPU_Name = Left(cpuMgmtObj("Name").ToString.Trim, ds.CPU.CPU_NameColumn.MaxLength)
                End If

                If Not IsNothing(cpuMgmtObj("SocketDesignation")) Then
                    row_P.CPU_Socket = Left(cpuMgmtObj("SocketDesignation").ToString, ds.CPU.CPU_SocketColumn.MaxLength)
                End If

                ' MaxClockSpeed, when present, replaces CurrentClockSpeed.
                Speed = Convert.ToInt32(cpuMgmtObj("CurrentClockSpeed"))
                If Not IsNothing(cpuMgmtObj("MaxClockSpeed")) Then Speed = Convert.ToInt32(cpuMgmtObj("MaxClockSpeed"))
                row_P.CPU_ExtSpeed = 0
                If Not IsNothing(cpuMgmtObj("ExtClock")) Then row_P.CPU_ExtSpeed = Convert.ToInt32(cpuMgmtObj("ExtClock"))

                ' RoundCPUSpeed receives the external clock, which is 0 when ExtClock is missing.
                row_P.CPU_Speed = RoundCPUSpeed(Speed, row_P.CPU_ExtSpeed)
                row_P.CPU_Count = P_Count

                ' With a manufacturer and a 16-character ProcessorID, GetCPUType replaces CPU,
                ' while CPU_Name keeps the WMI name.
                If (Not IsNothing(cpuMgmtObj("Manufacturer"))) And (Not IsNothing(cpuMgmtObj("ProcessorID"))) Then
                    If cpuMgmtObj("ProcessorID").ToString.Length = 16 Then
                        row_P.CPU = GetCPUType(cpuMgmtObj("Manufacturer").ToString, cpuMgmtObj("ProcessorID").ToString)
                    End If
                End If

            Next

            Dim cpu As String
            cpu = row_P.CPU

            ' Builds the short type for the summary: "Intel Pentium III processor" has no
            ' "Family", so "Intel " goes, then " processor" goes, leaving "Pentium III".
            If cpu.IndexOf("Family") < 0 Then cpu = Replace(cpu, "Intel ", "")
            cpu = Replace(cpu, " processor", "")
            ' ds.SOS(0) must already exist. The CPU row is added only after the summary has been
            ' copied.
            ds.SOS(0).CPU_Type = cpu
            ds.SOS(0).CPU_Speed = row_P.CPU_Speed
            ds.SOS(0).CPU_Count = row_P.CPU_Count

            ds.CPU.AddCPURow(row_P)

        Catch ex As Exception
            row_P = ds.CPU.NewCPURow
            row_P.ID_CPU = ID
            row_P.CPU = Left("Error: " & ex.Message, ds.CPU.CPUColumn.MaxLength)
            ds.CPU.AddCPURow(row_P)
            ErrorLog(ex, MachineName, "CPU", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Reads screen and wallpaper settings from each profile's Control Panel\Desktop hive key. It
    ''' does nothing when ProfileList is empty.
    ''' </summary>
    Public Sub GetDesktop()

        Dim row_D As SOSOSDataSet.DesktopRow
        Dim regUserProfiles As RegistryKey
        Dim Profile, ProfileName, Error_Prof As String

        If ProfileList.Count > 0 Then

            Error_Prof = ""
            Try

                ' One Try covers the whole loop, so the first failing profile ends processing for
                ' all remaining profiles.
                For Each Profile In ProfileList.Keys

                    ' Set before any registry read so the catch block can attribute a failure to
                    ' the profile being processed.
                    Error_Prof = Left(Path.GetFileName(Profile), ds.Desktop.ID_ProfileColumn.MaxLength)
                    ' A leading '*' is stripped from the stored value before it is used as the
                    ' subkey name under reg_hku.
                    ProfileName = ProfileList(Profile).TrimStart("*"c)
                    regUserProfiles = reg_hku.OpenSubKey(ProfileName & "\Control Panel\Desktop", False)

                    ' Profiles without this key under reg_hku produce no row.
                    If Not IsNothing(regUserProfiles) Then
                        row_D = ds.Desktop.NewDesktopRow
                        row_D.ID_Desktop = ID
                        row_D.ID_Profile = Error_Prof
                        row_D.Desktop_Wallpaper = Left(regUserProfiles.GetValue("Wallpaper", "").ToString, ds.Desktop.Desktop_WallpaperColumn.MaxLength)
                        row_D.Desktop_ScreenSaver = Left(regUserProfiles.GetValue("SCRNSAVE.EXE", "").ToString, ds.Desktop.Desktop_ScreenSaverColumn.MaxLength)
                        ' CBool and CInt convert the stored strings. "1" gives True and "600"
                        ' gives 600, while text that is neither a number nor a Boolean throws and
                        ' goes to the catch.
                        row_D.Desktop_SS_Active = CBool(regUserProfiles.GetValue("ScreenSaveActive", "false"))
                        row_D.Desktop_SS_Timeout = CInt(regUserProfiles.GetValue("ScreenSaveTimeOut", "0"))
                        row_D.Desktop_SS_IsSecure = CBool(regUserProfiles.GetValue("ScreenSaverIsSecure", "false"))
                        ds.Desktop.AddDesktopRow(row_D)
                        regUserProfiles.Close()

                    End If

                Next

            Catch ex As Exception
                row_D = ds.Desktop.NewDesktopRow
                row_D.ID_Desktop = ID
                ' If no profile had been reached yet, the error row falls back to the first
                ' Profiles row, which must exist.
                If Error_Prof = "" Then Error_Prof = ds.Profiles(0).Profile
                row_D.ID_Profile = Error_Prof
                row_D.Desktop_SS_Active = False
                row_D.Desktop_SS_IsSecure = False
                row_D.Desktop_Wallpaper = Left("Error: " & ex.Message, ds.Desktop.Desktop_WallpaperColumn.MaxLength)
                ds.Desktop.AddDesktopRow(row_D)
                ErrorLog(ex, MachineName, "Desktop", ErrLogLevel.Errors)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Lists Plug and Play devices with their class description and driver path, sorts them,
    ''' renumbers them, then sets the SmartCard, SCSI and SoundCard summary flags.
    ''' </summary>
    Public Sub GetDevices()

        Dim row_De As SOSOSDataSet.DevicesRow
        Dim GUID, Device_Name, Device As String
        Dim DevicesCount As Integer
        Dim oWMIDev As ManagementObject
        Dim regDevices As Microsoft.Win32.RegistryKey
        Dim DeviceID As Integer

        Try

            ' Provisional IDs start at 10000; DeviceID stays -1 and is used only for the error
            ' row.
            DevicesCount = 10000
            DeviceID = -1

            wmi.Path.RelativePath = "Win32_PnPEntity"

            For Each oWMIDev In wmi.GetInstances

                If Not IsNothing(oWMIDev("ClassGUID")) Then

                    GUID = oWMIDev("ClassGUID").ToString
                    ' Instances of this one device class are left out.
                    If GUID <> "{8ECC055D-047F-11D1-A537-0000F8753ED1}" Then

                        row_De = ds.Devices.NewDevicesRow
                        row_De.ID_Device = ID

                        row_De.Device_ID = DevicesCount

                        ' DeviceID is used when Name is missing.
                        If IsNothing(oWMIDev("Name")) Then
                            Device = oWMIDev("DeviceID").ToString
                        Else
                            Device = oWMIDev("Name").ToString
                        End If

                        row_De.Device = Left(Device, ds.Devices.DeviceColumn.MaxLength)
                        Device_Name = ""

                        ' IsWin32 chooses which registry branch holds the class descriptions.
                        If IsWin32 Then
                            regDevices = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\" & GUID, False)
                        Else
                            regDevices = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Services\Class\" & GUID, False)
                        End If

                        If Not IsNothing(regDevices) Then
                            Device_Name = CStr(regDevices.GetValue("", ""))
                            ' The class key's default value is used unless it is empty or an "@"
                            ' resource reference; then its Class value is used, and "Other" when
                            ' both are empty.
                            If Device_Name = "" Or Device_Name.StartsWith("@") Then Device_Name = CStr(regDevices.GetValue("Class", ""))

                            regDevices.Close()
                        End If

                        If Device_Name = "" Then Device_Name = "Other"
                        row_De.Device_Category = Left(Device_Name, ds.Devices.Device_CategoryColumn.MaxLength)

                        ' Only a NotFound ManagementException from GetRelated is ignored; any
                        ' other error reaches the outer catch. With several related drivers, the
                        ' last PathName wins.
                        Try
                            For Each oWMIDrv As ManagementObject In oWMIDev.GetRelated("Win32_SystemDriver")
                                If Not IsNothing(oWMIDrv("PathName")) Then row_De.Device_Driver = Left(oWMIDrv("PathName").ToString, ds.Devices.Device_DriverColumn.MaxLength)
                            Next

                        Catch ex1 As ManagementException When ex1.ErrorCode = ManagementStatus.NotFound

                        End Try

                        ds.Devices.AddDevicesRow(row_De)
                        DevicesCount += 1

                    End If

                End If

            Next

            DataTableSort(ds.Devices, "Device_Category, Device")

            DevicesCount = 0
            For Each row_De In ds.Devices
                ' Provisional IDs are all 10000 or more, so every row added above passes this
                ' test, while an error row carrying -1 is neither renumbered nor scanned.
                If row_De.Device_ID > 0 Then
                    row_De.Device_ID = DevicesCount
                    DevicesCount += 1
                    ' Name matching is done in upper case with Like wildcards, so "Smart Card
                    ' Reader" sets SmartCard.
                    If row_De.Device.ToUpper Like "*SMARTCARD*" Or row_De.Device.ToUpper Like "*SMART CARD*" Then
                        ds.SOS(0).SmartCard = True
                    End If
                    If row_De.Device.ToUpper Like "*SCSI*" Then
                        ds.SOS(0).SCSI = True
                    End If
                End If
            Next

            wmi.Path.RelativePath = "Win32_SoundDevice"

            ' One Win32_SoundDevice instance is enough; the loop exits after the first.
            For Each oWMIDev In wmi.GetInstances
                ds.SOS(0).SoundCard = True
                Exit For
            Next

        Catch ex As Exception
            row_De = ds.Devices.NewDevicesRow
            row_De.ID_Device = ID
            row_De.Device_ID = DeviceID
            row_De.Device_Category = Left("Error: " & ex.Message, ds.Devices.Device_CategoryColumn.MaxLength)
            ds.Devices.AddDevicesRow(row_De)
            ErrorLog(ex, MachineName, "Devices", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one row per Win32_DiskDrive and then per Win32_CDROMDrive, with description, interface,
    ''' partition count and serial number.
    ''' </summary>
    Public Sub GetDisks()

        Dim row_DK As SOSOSDataSet.DisksRow
        Dim DiskNumber As Integer
        Dim oWMIDisk, oWMIPhy As ManagementObject

        Try

            ' DiskNumber runs on across both classes, so with two disks the first CD drive gets
            ' Disk_ID 2.
            DiskNumber = 0
            wmi.Path.RelativePath = "Win32_DiskDrive"

            For Each oWMIDisk In wmi.GetInstances

                row_DK = ds.Disks.NewDisksRow
                row_DK.ID_Disk = ID
                row_DK.Disk_ID = DiskNumber

                If Not IsNothing(oWMIDisk("Manufacturer")) Then
                    row_DK.Disk_Desc = Left(oWMIDisk("Manufacturer").ToString, ds.Disks.Disk_DescColumn.MaxLength)
                End If

                ' Model overrides Manufacturer, and Name is used only when neither was set.
                If Not IsNothing(oWMIDisk("Model")) Then
                    row_DK.Disk_Desc = Left(oWMIDisk("Model").ToString, ds.Disks.Disk_DescColumn.MaxLength)
                End If

                If row_DK.IsDisk_DescNull Then
                    row_DK.Disk_Desc = Left(oWMIDisk("Name").ToString, ds.Disks.Disk_DescColumn.MaxLength)
                End If

                If Not IsNothing(oWMIDisk("InterfaceType")) Then
                    row_DK.Disk_Interface = Left(oWMIDisk("InterfaceType").ToString, ds.Disks.Disk_InterfaceColumn.MaxLength)
                End If

                If Not IsNothing(oWMIDisk("Partitions")) Then
                    row_DK.Disk_Partitions = Convert.ToInt32(oWMIDisk("Partitions"))
                End If

                If Not IsNothing(oWMIDisk("PnPDeviceID")) Then
                    ' Path.GetFileName keeps the text after the last backslash of PnPDeviceID. A
                    ' physical media serial found below replaces it.
                    row_DK.Disk_SerialNumber = Left(Path.GetFileName(oWMIDisk("PnPDeviceID").ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)
                End If

                For Each oWMIPhy In oWMIDisk.GetRelated("Win32_PhysicalMedia")

                    Dim Is_Hexa As Boolean
                    Dim Serial_Number As String
                    Dim Serial_Char As Char
                    Dim Hexa As String
                    Dim i As Integer

                    Hexa = "0123456789abcdefABCDEF"

                    If Not IsNothing(oWMIPhy("SerialNumber")) Then

                        Serial_Number = oWMIPhy("SerialNumber").ToString
                        ' An empty serial stops the scan of related media, keeping the PnP-derived
                        ' value.
                        If Serial_Number = "" Then Exit For
                        Is_Hexa = False
                        ' Is_Hexa ends True as soon as a character outside Hexa is found, so False
                        ' means the serial is entirely hex digits.
                        For Each Serial_Char In Serial_Number.ToCharArray
                            If Hexa.IndexOf(Serial_Char) < 0 Then
                                Is_Hexa = True
                                Exit For
                            End If
                        Next
                        If Not Is_Hexa Then

                            Dim Str_Name As New StringBuilder()
                            ' Hex digit pairs are decoded to characters, e.g. "3457" gives
                            ' Chr(&h34) & Chr(&h57) = "4W".
                            For i = 0 To Serial_Number.Length - 1 Step 2
                                Str_Name.Append(Chr(CInt("&h" & Serial_Number.Substring(i, 2))))
                            Next
                            row_DK.Disk_SerialNumber = Left(Trim(Str_Name.ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)

                        Else

                            row_DK.Disk_SerialNumber = Left(Trim(oWMIPhy("SerialNumber").ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)

                        End If

                    End If

                Next

                ds.Disks.AddDisksRow(row_DK)
                DiskNumber += 1

            Next

            wmi.Path.RelativePath = "Win32_CDROMDrive"

            For Each oWMIDisk In wmi.GetInstances

                row_DK = ds.Disks.NewDisksRow
                row_DK.ID_Disk = ID
                row_DK.Disk_ID = DiskNumber

                If Not IsNothing(oWMIDisk("Name")) Then
                    ' A Name shorter than three characters, such as "D:", is replaced by
                    ' Description when one exists.
                    If oWMIDisk("Name").ToString.Length < 3 And Not IsNothing(oWMIDisk("Description")) Then
                        row_DK.Disk_Desc = Left(oWMIDisk("Description").ToString, ds.Disks.Disk_DescColumn.MaxLength)
                    Else
                        row_DK.Disk_Desc = Left(oWMIDisk("Name").ToString, ds.Disks.Disk_DescColumn.MaxLength)
                    End If
                Else
                    row_DK.Disk_Desc = oWMIDisk("DeviceID").ToString
                End If

                If Not IsNothing(oWMIDisk("PnPDeviceID")) Then
                    row_DK.Disk_SerialNumber = Left(Path.GetFileName(oWMIDisk("PnPDeviceID").ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)
                End If

                Dim Device_Interface As String
                Dim one_space As Integer

                Device_Interface = oWMIDisk("DeviceID").ToString
                ' InStr is 1-based, so for "IDE\CDROM..." it returns 4 and one_space is 3, giving
                ' "IDE". Without a backslash one_space is -1 and the interface stays unset.
                one_space = InStr(Device_Interface, "\") - 1

                If one_space > 0 Then
                    row_DK.Disk_Interface = Left(Device_Interface, one_space)
                    ' A SCSI interface is reported as IDE unless GetDevices found a device whose
                    ' name contains SCSI.
                    If Not ds.SOS(0).SCSI And row_DK.Disk_Interface = "SCSI" Then
                        row_DK.Disk_Interface = "IDE"
                    End If
                End If

                ds.Disks.AddDisksRow(row_DK)
                DiskNumber += 1

            Next

        Catch ex As Exception
            row_DK = ds.Disks.NewDisksRow
            row_DK.ID_Disk = ID
            row_DK.Disk_ID = -1
            row_DK.Disk_Desc = Left("Error: " & ex.Message, ds.Disks.Disk_DescColumn.MaxLength)
            ds.Disks.AddDisksRow(row_DK)
            ' The check matches the exact type. A provider failure is logged at Full level and the
            ' method returns; every other exception is logged at Errors level. The error row is
            ' added in both cases.
            If ex.GetType Is GetType(ManagementException) Then
                If CType(ex, ManagementException).ErrorCode = ManagementStatus.ProviderFailure Then
                    ErrorLog(ex, MachineName, "Disks", ErrLogLevel.Full)
                    Exit Sub
                End If
            End If
            ErrorLog(ex, MachineName, "Disks", ErrLogLevel.Errors)
        End Try

    End Sub

End Class
