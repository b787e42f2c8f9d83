' Collects per-machine inventory from registry and WMI into tables of the typed dataset `ds`:
' mapped drives, memory, modems, monitors, system and board identity, pointing devices and network
' adapters. Every row is stamped with the shared `ID`. The `wmi` searcher is reused, and each
' method re-points it by setting `Path.RelativePath` before enumerating. `GetMotherboard` reads
' the `SystemInfo` row and the `PC_Model` summary that `GetSystemInfo` writes, so it depends on
' running after it. Each method catches its own exceptions, adds one row whose text column holds
' "Error: " plus the message, cut to the column length, and passes the exception to `ErrorLog`.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.Management
Imports System.DirectoryServices
Imports Microsoft.Win32

Partial Public Class Snoop

    Implements IDisposable

#Region " Variables "

#End Region

#Region " Mapped "

    ''' <summary>
    ''' Reads each profile's mapped network drives from `HKEY_USERS\&lt;SID&gt;\Network`, where
    ''' every subkey name is a drive letter. `ProfileList` maps a profile path to its SID. A leading
    ''' "*" is stripped from the SID before use. One error anywhere ends the whole walk, so profiles
    ''' after the failing one are not read.
    ''' </summary>
    Public Sub GetMapped()

        ' Only run if there actually are profiles
        If ProfileList.Count > 0 Then
            Dim dr As SOSOSDataSet.MappedRow
            Dim MappedNum As Integer
            Dim UserKey As RegistryKey = Nothing
            Dim MappedKey As RegistryKey = Nothing
            Dim UserSID As String
            Dim HKCU As String = ""

            Try
                For Each KeyName As String In ProfileList.Keys
                    ' The profile's folder name, cut to the column width, is the link back to the
                    ' profile row.
                    HKCU = Left(Path.GetFileName(KeyName), ds.Mapped.ID_ProfileColumn.MaxLength)
                    UserSID = ProfileList.Item(KeyName).TrimStart("*")
                    ' When a profile's hive is not loaded or has no `Network` key, this returns
                    ' Nothing and the profile is skipped.
                    UserKey = reg_hku.OpenSubKey(UserSID & "\Network", False)
                    If Not IsNothing(UserKey) Then
                        For Each MapLetter As String In UserKey.GetSubKeyNames
                            MappedKey = UserKey.OpenSubKey(MapLetter, False)
                            dr = ds.Mapped.NewMappedRow
                            dr.ID_Mapped = ID
                            dr.ID_Profile = HKCU
                            dr.Mapped = MapLetter.ToUpper
                            dr.Mapped_Path = Left(MappedKey.GetValue("RemotePath", "").ToString, ds.Mapped.Mapped_PathColumn.MaxLength)
                            dr.Mapped_Provider = Left(MappedKey.GetValue("ProviderName", "").ToString, ds.Mapped.Mapped_ProviderColumn.MaxLength)
                            ' `Choose` is 1-based: `ConnectionType` 1 gives "Disk" and 2 gives
                            ' "Printer".
                            MappedNum = MappedKey.GetValue("ConnectionType", 0)
                            dr.Mapped_Type = Choose(MappedNum, "Disk", "Printer").ToString
                            ds.Mapped.AddMappedRow(dr)
                            MappedKey.Close()
                        Next
                        UserKey.Close()
                    End If
                Next
            Catch ex As Exception
                dr = ds.Mapped.NewMappedRow
                dr.ID_Mapped = ID
                ' When the failure happened before any profile name was read, the error row is
                ' tied to the first profile row.
                If HKCU = "" Then HKCU = ds.Profiles.Item(0).Profile
                dr.ID_Profile = HKCU
                dr.Mapped = Left("Error: " & ex.Message, ds.Mapped.MappedColumn.MaxLength)
                ds.Mapped.AddMappedRow(dr)
                ErrorLog(ex, MachineName, "Mapped", Misc.ErrLogLevel.Errors)
            Finally
                ' Only the most recently opened keys are held in these variables. This closes
                ' whichever are still open when an exception cut the loop short.
                If Not IsNothing(MappedKey) Then MappedKey.Close()
                If Not IsNothing(UserKey) Then UserKey.Close()
            End Try
        End If

    End Sub

#End Region

#Region " Memory "

    ''' <summary>
    ''' Sums the capacity of every `Win32_PhysicalMemory` bank into one row. `Memory` and
    ''' `Memory_Count` are totals over all banks. Type, form, width and speed come from the last
    ''' bank enumerated. The rounded total also goes into the `SOS` summary row.
    ''' </summary>
    Public Sub GetMemory()
        Dim dr As SOSOS.SOSOSDataSet.MemoryRow
        Dim obj As ManagementObject
        Dim MemBanks As Integer
        Dim MemCount As Integer
        Dim MemChk As Integer
        Dim MemType As String

        Try
            MemCount = 0
            MemBanks = 0
            MemType = ""
            dr = ds.Memory.NewMemoryRow
            dr.ID_Memory = ID

            ' From http://delphi.about.com/library/weekly/aa112902a.htm
            wmi.Path.RelativePath = "Win32_PhysicalMemory"
            For Each obj In wmi.GetInstances
                MemBanks += 1
                ' Bytes are converted to MB per bank before summing. `CInt` rounds the quotient,
                ' so a bank of 536,870,912 bytes adds exactly 512.
                MemCount += CInt(Convert.ToInt64(obj.Properties("capacity").Value) / (1024 * 1024))
                MemChk = Convert.ToInt32(obj.Properties("typedetail").Value)
                ' `TypeDetail` is compared by equality, not by bit test. A value with more than
                ' one flag set matches no branch, and `MemType` then keeps the value from an
                ' earlier bank or stays empty.
                If MemChk = &H1 Then
                    MemType = "Reserved"
                ElseIf MemChk = &H2 Then
                    MemType = "Other"
                ElseIf MemChk = &H4 Then
                    MemType = "Unknown"
                ElseIf MemChk = &H8 Then
                    MemType = "Fast Page Mode"
                ElseIf MemChk = &H10 Then
                    MemType = "Static Column"
                ElseIf MemChk = &H20 Then
                    MemType = "Pseudo Static"
                ElseIf MemChk = &H40 Then
                    MemType = "RAMBUS"
                ElseIf MemChk = &H80 Then
                    MemType = "SDRAM"
                ElseIf MemChk = &H100 Then
                    MemType = "CMOS"
                ElseIf MemChk = &H200 Then
                    MemType = "EDO"
                ElseIf MemChk = &H400 Then
                    MemType = "Windows DRAM"
                ElseIf MemChk = &H800 Then
                    MemType = "Cache DRAM"
                ElseIf MemChk = &H1000 Then
                    MemType = "Non Volatile"
                End If
                dr.Memory = MemCount
                dr.Memory_Type = MemType
                ' FormFactor starts at 0 ("Unknown") while `Choose` starts at 1, hence the +1. For
                ' example, FormFactor 8 becomes index 9, which is "DIMM".
                If Not IsNothing(obj.Properties("FormFactor").Value) Then dr.Memory_Form = Choose(Convert.ToInt32(obj.Properties("FormFactor").Value) + 1, "Unknown", "Other", "SIP", "DIP", _
                                 "ZIP", "SOJ", "Proprietry", "SIMM", "DIMM", "TSOP", "PGA", "RIMM", "SODIMM", "SRIMM", "SMD", "SSMP", "QFP", "TQFP", _
                                 "SOIC", "LLC", "PLCC", "BGA", "FPBGA", "LGA").ToString
                dr.Memory_Count = MemBanks
                If Not IsNothing(obj.Properties("TotalWidth").Value) Then dr.Memory_Width = Convert.ToInt32(obj.Properties("TotalWidth").Value)
                If Not IsNothing(obj.Properties("speed").Value) Then dr.Memory_Speed = Convert.ToInt32(obj.Properties("speed").Value)
            Next

            ' Nearest absolute value to a multiple of two
            ds.SOS.Item(0).Memory = IIf((MemCount Mod 2) <> 0, MemCount + 1, MemCount)

            wmi.Path.RelativePath = "Win32_ComputerSystem"
            For Each obj In wmi.GetInstances
                If Not IsNothing(obj.Properties("TotalPhysicalMemory").Value) Then
                    Dim MB As Integer
                    ' The OS total is usually a little below the installed sum. It replaces the
                    ' bank total only when no banks were found or when it is larger, for example
                    ' 2047 MB rounds up to 2048.
                    MB = Convert.ToInt64(obj.Properties("TotalPhysicalMemory").Value) / (1024 * 1024)
                    ' Nearest absolute value to a multiple of two
                    MB = IIf((MB Mod 2) <> 0, MB + 1, MB)
                    If MemCount = 0 Or MB > MemCount Then
                        ds.SOS.Item(0).Memory = MB
                        dr.Memory = MB
                    End If
                End If
            Next
            ' With no physical banks the table gets no row, although the summary may still hold
            ' the OS figure.
            If MemCount <> 0 Then ds.Memory.AddMemoryRow(dr)

        Catch ex As Exception
            dr = ds.Memory.NewMemoryRow
            dr.ID_Memory = ID
            dr.Memory = -1
            dr.Memory_Type = Left("Error: " & ex.Message, ds.Memory.Memory_TypeColumn.MaxLength)
            ds.Memory.AddMemoryRow(dr)
            ErrorLog(ex, MachineName, "Memory", Misc.ErrLogLevel.Errors)
        End Try

    End Sub

#End Region

#Region " Modem "

    ''' <summary>
    ''' Adds one row per `Win32_POTSModem` instance and skips devices of type "Null Modem". Any real
    ''' modem sets the summary `Modem` flag.
    ''' </summary>
    Public Sub GetModem()
        Dim dr As SOSOSDataSet.ModemRow
        Dim obj As ManagementObject

        Try
            wmi.Path.RelativePath = "Win32_POTSModem"
            For Each obj In wmi.GetInstances
                If Not obj("DeviceType").ToString = "Null Modem" Then
                    dr = ds.Modem.NewModemRow
                    dr.ID_Modem = ID
                    dr.Modem_ID = Convert.ToInt32(obj("index"))
                    dr.Modem = Left(obj("Description").ToString, ds.Modem.ModemColumn.MaxLength)
                    dr.Modem_Port = Left(obj("AttachedTo").ToString, ds.Modem.Modem_PortColumn.MaxLength)
                    ' USB modems are recognised by their device ID prefix instead of by the
                    ' reported device type.
                    If obj("DeviceID").ToString.StartsWith("USB") Then
                        dr.Modem_Type = "USB"
                    Else
                        dr.Modem_Type = Left(obj("DeviceType").ToString, ds.Modem.Modem_TypeColumn.MaxLength)
                    End If
                    ds.Modem.AddModemRow(dr)
                    ds.SOS.Item(0).Modem = True
                End If
            Next
        Catch ex As Exception
            dr = ds.Modem.NewModemRow
            dr.ID_Modem = ID
            dr.Modem_ID = -1
            dr.Modem = Left("Error: " & ex.Message, ds.Modem.ModemColumn.MaxLength)
            ds.Modem.AddModemRow(dr)
            ErrorLog(ex, MachineName, "Modem", Misc.ErrLogLevel.Errors)
        End Try

    End Sub

#End Region

#Region " Monitor "

    ''' <summary>
    ''' Adds one row per desktop monitor, numbered from 0 in enumeration order. When a PnP device ID
    ''' is present, `Monitor_EDID` receives the HKLM hive, that ID and the row, and fills the row in
    ''' further before it is added.
    ''' </summary>
    Public Sub GetMonitor()
        Dim dr As SOSOSDataSet.MonitorRow
        Dim obj As ManagementObject
        Dim MonitorNum As Integer
        Dim ID_PNP As String

        Try
            MonitorNum = 0
            wmi.Path.RelativePath = "Win32_DesktopMonitor"
            For Each obj In wmi.GetInstances

                dr = ds.Monitor.NewMonitorRow
                dr.ID_Monitor = ID
                dr.Monitor_ID = MonitorNum
                dr.Monitor = Left(obj("MonitorType").ToString, ds.Monitor.MonitorColumn.MaxLength)

                ' Translate the PNP code to a monitor name
                If Not IsNothing(obj("PnPDeviceID")) Then
                    ID_PNP = obj("PnPDeviceID").ToString
                    Monitor_EDID(reg_hklm, ID_PNP, dr)
                End If

                ds.Monitor.AddMonitorRow(dr)
                MonitorNum += 1
            Next
        Catch ex As Exception
            dr = ds.Monitor.NewMonitorRow
            dr.ID_Monitor = ID
            dr.Monitor_ID = -1
            dr.Monitor = Left("Error: " & ex.Message, ds.Monitor.MonitorColumn.MaxLength)
            ds.Monitor.AddMonitorRow(dr)
            ErrorLog(ex, MachineName, "Monitor", Misc.ErrLogLevel.Errors)
        End Try

    End Sub

#End Region

#Region " SystemInfo "

    ''' <summary>
    ''' Builds a single row for the computer's maker, model, serial number and UUID. When WMI
    ''' returns several instances, the last one's values stay in the row.
    ''' </summary>
    Public Sub GetSystemInfo()
        Dim dr As SOSOSDataSet.SystemInfoRow
        Dim objMgmt As ManagementObject

        Try
            dr = ds.SystemInfo.NewSystemInfoRow
            dr.ID_System = ID
            wmi.Path.RelativePath = "Win32_ComputerSystem"
            For Each objMgmt In wmi.GetInstances
                dr.System_Manufacturer = Left(objMgmt("Manufacturer").ToString(), ds.SystemInfo.System_ManufacturerColumn.MaxLength)
                dr.System_Model = Left(objMgmt("Model").ToString(), ds.SystemInfo.System_ModelColumn.MaxLength).Trim()
            Next
            wmi.Path.RelativePath = "Win32_ComputerSystemProduct"
            For Each objMgmt In wmi.GetInstances
                dr.System_SerialNumber = Left(objMgmt("IdentifyingNumber").ToString(), ds.SystemInfo.System_SerialNumberColumn.MaxLength)
                dr.System_UUID = Left(objMgmt("UUID").ToString(), ds.SystemInfo.System_UUIDColumn.MaxLength)
            Next
            ' An enclosure serial is tried only when the product query left the serial null or
            ' empty.
            If dr.IsSystem_SerialNumberNull Or (Not dr.IsSystem_SerialNumberNull AndAlso dr.System_SerialNumber = "") Then
                wmi.Path.RelativePath = "Win32_SystemEnclosure"
                For Each objMgmt In wmi.GetInstances
                    dr.System_SerialNumber = Left(objMgmt("SerialNumber").ToString(), ds.SystemInfo.System_SerialNumberColumn.MaxLength)
                Next
            End If
            ' The model reaches the summary even when the row itself is dropped below because of a
            ' blank manufacturer.
            If Not dr.IsSystem_ModelNull Then
                ds.SOS.Item(0).PC_Model = dr.System_Model
            End If
            If Not dr.IsSystem_ManufacturerNull AndAlso dr.System_Manufacturer.Trim <> "" Then
                ds.SystemInfo.AddSystemInfoRow(dr)
            End If
        Catch ex As Exception
            dr = ds.SystemInfo.NewSystemInfoRow
            dr.ID_System = ID
            dr.System_Manufacturer = Left("Error: " & ex.Message, ds.SystemInfo.System_ManufacturerColumn.MaxLength)
            ds.SystemInfo.AddSystemInfoRow(dr)
            ErrorLog(ex, MachineName, "SystemInfo", Misc.ErrLogLevel.Errors)
        End Try

    End Sub

#End Region

#Region " Motherboard "

    ''' <summary>
    ''' Adds one row per baseboard and may rewrite the summary `PC_Model`. Placeholder models that
    ''' start with "System " or read "To Be Filled By O.E.M." are replaced by the board's product
    ''' name. Otherwise the vendor's first word is put in front of the model.
    ''' </summary>
    Public Sub GetMotherboard()
        Dim dr As SOSOSDataSet.MotherboardRow
        Dim Motherboard As String
        Dim Motherboard_Model As String
        Dim objMgmt As ManagementObject
        Dim sMachineVendor() As String
        Dim sMachine As String

        Try
            Motherboard = ""
            Motherboard_Model = ""
            wmi.Path.RelativePath = "Win32_BaseBoard"
            For Each objMgmt In wmi.GetInstances
                dr = ds.Motherboard.NewMotherboardRow
                dr.ID_Motherboard = ID
                dr.Motherboard = Left(objMgmt("Manufacturer").ToString(), ds.Motherboard.MotherboardColumn.MaxLength)
                dr.Motherboard_Model = Left(objMgmt("Product").ToString(), ds.Motherboard.Motherboard_ModelColumn.MaxLength)
                ' Periods are trimmed from both ends, so a placeholder serial made only of dots
                ' becomes empty.
                dr.Motherboard_SerialNumber = Left(objMgmt("SerialNumber").ToString().Trim("."), ds.Motherboard.Motherboard_SerialNumberColumn.MaxLength)
                dr.Motherboard_Version = Left(objMgmt("Version").ToString(), ds.Motherboard.Motherboard_VersionColumn.MaxLength)
                Motherboard = dr.Motherboard
                Motherboard_Model = dr.Motherboard_Model
                ' If the bios won't tell us the computer model up above, try to build it using other information available
                If Not ds.SOS.Item(0).IsPC_ModelNull AndAlso (ds.SOS.Item(0).PC_Model.StartsWith("System ") Or _
                    ds.SOS.Item(0).PC_Model = "To Be Filled By O.E.M.") Then
                    ' The Bios is usually better then this, but just in case
                    ds.SOS.Item(0).PC_Model = Motherboard_Model
                ElseIf ds.SystemInfo.Count > 0 Then
                    ' A placeholder maker of "System Manufacturer" is swapped for the board maker
                    ' before its first word is taken.
                    sMachine = ds.SystemInfo.Item(0).System_Manufacturer
                    If sMachine = "System Manufacturer" Then sMachine = Motherboard
                    sMachineVendor = Split(sMachine, " ")
                    If UBound(sMachineVendor) >= 0 Then
                        sMachine = ds.SOS.Item(0).PC_Model
                        ' Remove reduntant Vendor names from multiword model name
                        If sMachine.StartsWith("HP ") And sMachine.Length > 3 Then
                            ' Example: manufacturer "Hewlett-Packard" with model "HP Compaq 8000"
                            ' gives "Hewlett-Packard Compaq 8000", which avoids a doubled vendor
                            ' prefix.
                            sMachine = sMachine.Substring(3)
                        End If
                        ' sMachineVendor(0) is the leading vendor name, sMachine is the remaining part of the model name
                        ds.SOS.Item(0).PC_Model = sMachineVendor(0) & " " & sMachine
                    End If
                End If
                ' Boards with a blank manufacturer are left out. Their model may already have been
                ' used for `PC_Model` above.
                If Not dr.IsMotherboardNull AndAlso Not dr.Motherboard.Trim = "" Then ds.Motherboard.AddMotherboardRow(dr)
            Next
        Catch ex As Exception
            dr = ds.Motherboard.NewMotherboardRow
            dr.ID_Motherboard = ID
            dr.Motherboard = Left("Error: " & ex.Message, ds.Motherboard.MotherboardColumn.MaxLength)
            ds.Motherboard.AddMotherboardRow(dr)
            ErrorLog(ex, MachineName, "Motherboard", Misc.ErrLogLevel.Errors)
        End Try

    End Sub

#End Region

#Region " Mouse "

    ''' <summary>
    ''' Adds one row per pointing device, numbered from 0, with type, button count and interface
    ''' decoded from WMI codes.
    ''' </summary>
    Public Sub GetMouse()
        Dim dr As SOSOSDataSet.MouseRow
        Dim mouse As ManagementObject
        Dim MouseNum As Integer

        Try
            MouseNum = 0
            wmi.Path.RelativePath = "Win32_PointingDevice"
            For Each mouse In wmi.GetInstances
                dr = ds.Mouse.NewMouseRow
                dr.ID_Mouse = ID
                dr.Mouse_ID = MouseNum
                dr.Mouse = Left(mouse("Description").ToString(), ds.Mouse.MouseColumn.MaxLength)
                ' `PointingType` is 1-based here with no offset: 1 gives "Other" and 3 gives
                ' "Mouse".
                dr.Mouse_Type = Choose(Convert.ToInt32(mouse("PointingType")), "Other", "Unknown", "Mouse", "Track Ball", "Track Point", "Glide Point", "Touch Pad", "Touch Screen", "Optical Sensor").ToString
                dr.Mouse_Buttons = mouse("NumberOfButtons")
                If Not IsNothing(mouse("DeviceInterface")) Then
                    Select Case Convert.ToInt32(mouse("DeviceInterface"))
                        Case 1 : dr.Mouse_Port = "Other"
                        Case 2 : dr.Mouse_Port = "Unknown"
                        Case 3 : dr.Mouse_Port = "Serial"
                        Case 4 : dr.Mouse_Port = "PS/2"
                        Case 5 : dr.Mouse_Port = "IR"
                        Case 6 : dr.Mouse_Port = "HP-HIL"
                        Case 7 : dr.Mouse_Port = "Bus"
                        Case 8 : dr.Mouse_Port = "ADB"
                        ' Codes &HA0 to &HA2 are the bus and USB interface values, and they sit
                        ' apart from the 1–8 range.
                        Case &HA0 : dr.Mouse_Port = "Bus DB9"
                        Case &HA1 : dr.Mouse_Port = "Bus DIN"
                        Case &HA2 : dr.Mouse_Port = "USB"
                        Case Else : dr.Mouse_Port = "Unknown"
                    End Select
                End If
                ds.Mouse.AddMouseRow(dr)
                MouseNum += 1
            Next
        Catch ex As Exception
            dr = ds.Mouse.NewMouseRow
            dr.ID_Mouse = ID
            dr.Mouse_ID = -1
            dr.Mouse = Left("Error: " & ex.Message, ds.Mouse.MouseColumn.MaxLength)
            ds.Mouse.AddMouseRow(dr)
            ErrorLog(ex, MachineName, "Mouse", Misc.ErrLogLevel.Errors)
        End Try

    End Sub

#End Region

#Region " NetAdapter "

    ''' <summary>
    ''' Lists physical network adapters and records each one's WMI index in `Netcard`. When the
    ''' first query produces no rows at all, it tries a second, IP-based query.
    ''' </summary>
    Public Sub GetNetAdapter()
        Dim dr As SOSOSDataSet.NetAdapterRow
        Dim n As Integer
        Dim obj As ManagementObject

        Try
            n = 0
            ' `Netcard` gets 51 slots (0–50) as a working buffer. The `ReDim Preserve` after the
            ' loop trims it to the count actually found.
            ReDim Netcard(50)

            wmi.Path.RelativePath = "Win32_NetworkAdapter"
            For Each obj In wmi.GetInstances
                ' Only adapters with both a MAC and a manufacturer count. Names starting with
                ' "WAN", names containing "Miniport" and adapters whose manufacturer is
                ' "Microsoft" are excluded.
                If Not IsNothing(obj("MACAddress")) And Not IsNothing(obj("Manufacturer")) AndAlso _
                    (Not obj("Name").ToString.StartsWith("WAN") And _
                    obj("Name").ToString.IndexOf("Miniport") < 0 And _
                    obj("Manufacturer").ToString <> "Microsoft") Then
                    dr = ds.NetAdapter.NewNetAdapterRow
                    dr.ID_NetAdapter = ID
                    dr.NetAdapter_ID = Convert.ToInt32(obj("index"))
                    dr.NetAdapter = Left(obj("Description").ToString(), ds.NetAdapter.NetAdapterColumn.MaxLength)
                    dr.NetAdapter_Manufacturer = Left(obj("Manufacturer").ToString(), ds.NetAdapter.NetAdapter_ManufacturerColumn.MaxLength)
                    dr.NetAdapter_MAC = Left(obj("MACAddress").ToString(), ds.NetAdapter.NetAdapter_MACColumn.MaxLength)
                    ds.NetAdapter.AddNetAdapterRow(dr)
                    Netcard(n) = Convert.ToInt32(obj("index"))
                    n += 1
                End If
            Next

            ' With n = 0 this becomes `ReDim Netcard(-1)`, which leaves an empty array.
            ReDim Preserve Netcard(n - 1)
        Catch ex As Exception
            dr = ds.NetAdapter.NewNetAdapterRow
            dr.ID_NetAdapter = ID
            dr.NetAdapter_ID = -1
            dr.NetAdapter = Left("Error: " & ex.Message, ds.NetAdapter.NetAdapterColumn.MaxLength)
            ds.NetAdapter.AddNetAdapterRow(dr)
            ErrorLog(ex, MachineName, "NetAdapter", Misc.ErrLogLevel.Errors)
        End Try

        ' If no network cards are found, Windows XP sp2 doesn't always return them on the first WMI call.
        ' so the WMI call here lists cards that actually have IPs attached
        If ds.NetAdapter.Count = 0 Then
            ' An error row from the first pass makes the count non-zero, so this fallback runs
            ' only when the first query finished without failing and matched nothing.
            Try
                n = 0
                ReDim Netcard(50)

                wmi.Path.RelativePath = "Win32_NetworkAdapterConfiguration"
                For Each obj In wmi.GetInstances
                    ' Only configurations with at least one IP address qualify. The manufacturer
                    ' is not read on this path, so it stays unset.
                    If Not IsNothing(obj("IPAddress")) AndAlso UBound(CType(obj("IPAddress"), String())) >= 0 _
                    Then
                        dr = ds.NetAdapter.NewNetAdapterRow
                        dr.ID_NetAdapter = ID
                        dr.NetAdapter_ID = Convert.ToInt32(obj("index"))
                        dr.NetAdapter = Left(obj("Description").ToString(), ds.NetAdapter.NetAdapterColumn.MaxLength)
                        dr.NetAdapter_MAC = Left(obj("MACAddress").ToString(), ds.NetAdapter.NetAdapter_MACColumn.MaxLength)
                        ds.NetAdapter.AddNetAdapterRow(dr)
                        Netcard(n) = Convert.ToInt32(obj("index"))
                        n += 1
                    End If
                Next

                ReDim Preserve Netcard(n - 1)
            Catch ex As Exception
                dr = ds.NetAdapter.NewNetAdapterRow
                dr.ID_NetAdapter = ID
                dr.NetAdapter_ID = -1
                dr.NetAdapter = Left("Error: " & ex.Message, ds.NetAdapter.NetAdapterColumn.MaxLength)
                ds.NetAdapter.AddNetAdapterRow(dr)
                ErrorLog(ex, MachineName, "NetAdapter", Misc.ErrLogLevel.Errors)
            End Try
        End If

    End Sub

#End Region

End Class
