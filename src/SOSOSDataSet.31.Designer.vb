Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Virus_Defs() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Virus_DefsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Defs' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Virus_DefsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Virus_Scan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Virus_ScanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Scan' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Virus_ScanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me(Me.tableSOS.AutoUpdateColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.AutoUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_NameNull() As Boolean
            Return Me.IsNull(Me.tableSOS.PC_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_NameNull()
            Me(Me.tableSOS.PC_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_DomainNull() As Boolean
            Return Me.IsNull(Me.tableSOS.PC_DomainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_DomainNull()
            Me(Me.tableSOS.PC_DomainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_ModelNull() As Boolean
            Return Me.IsNull(Me.tableSOS.PC_ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_ModelNull()
            Me(Me.tableSOS.PC_ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableSOS.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableSOS.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecordTypeNull() As Boolean
            Return Me.IsNull(Me.tableSOS.RecordTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecordTypeNull()
            Me(Me.tableSOS.RecordTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_CommentNull() As Boolean
            Return Me.IsNull(Me.tableSOS.PC_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_CommentNull()
            Me(Me.tableSOS.PC_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentDateNull() As Boolean
            Return Me.IsNull(Me.tableSOS.CurrentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentDateNull()
            Me(Me.tableSOS.CurrentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIP_AddressNull() As Boolean
            Return Me.IsNull(Me.tableSOS.IP_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIP_AddressNull()
            Me(Me.tableSOS.IP_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAC_AddressNull() As Boolean
            Return Me.IsNull(Me.tableSOS.MAC_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAC_AddressNull()
            Me(Me.tableSOS.MAC_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetCardNull() As Boolean
            Return Me.IsNull(Me.tableSOS.NetCardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetCardNull()
            Me(Me.tableSOS.NetCardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNull() As Boolean
            Return Me.IsNull(Me.tableSOS.OSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNull()
            Me(Me.tableSOS.OSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOS_BuildNull() As Boolean
            Return Me.IsNull(Me.tableSOS.OS_BuildColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOS_BuildNull()
            Me(Me.tableSOS.OS_BuildColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_TypeNull() As Boolean
            Return Me.IsNull(Me.tableSOS.CPU_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_TypeNull()
            Me(Me.tableSOS.CPU_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_SpeedNull() As Boolean
            Return Me.IsNull(Me.tableSOS.CPU_SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_SpeedNull()
            Me(Me.tableSOS.CPU_SpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_CountNull() As Boolean
            Return Me.IsNull(Me.tableSOS.CPU_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_CountNull()
            Me(Me.tableSOS.CPU_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoryNull() As Boolean
            Return Me.IsNull(Me.tableSOS.MemoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoryNull()
            Me(Me.tableSOS.MemoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_SizeNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Disk_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_SizeNull()
            Me(Me.tableSOS.Disk_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_FreeNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Disk_FreeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_FreeNull()
            Me(Me.tableSOS.Disk_FreeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_CountNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Disk_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_CountNull()
            Me(Me.tableSOS.Disk_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrinterNull() As Boolean
            Return Me.IsNull(Me.tableSOS.PrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrinterNull()
            Me(Me.tableSOS.PrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstall_RevNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Install_RevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstall_RevNull()
            Me(Me.tableSOS.Install_RevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstall_DateNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Install_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstall_DateNull()
            Me(Me.tableSOS.Install_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSOffice_VersionNull() As Boolean
            Return Me.IsNull(Me.tableSOS.MSOffice_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSOffice_VersionNull()
            Me(Me.tableSOS.MSOffice_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIE_VersionNull() As Boolean
            Return Me.IsNull(Me.tableSOS.IE_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIE_VersionNull()
            Me(Me.tableSOS.IE_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVirus_VersionNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Virus_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirus_VersionNull()
            Me(Me.tableSOS.Virus_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVirus_DefsNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Virus_DefsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirus_DefsNull()
            Me(Me.tableSOS.Virus_DefsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVirus_ScanNull() As Boolean
            Return Me.IsNull(Me.tableSOS.Virus_ScanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirus_ScanNull()
            Me(Me.tableSOS.Virus_ScanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEventLogSettingsRows() As EventLogSettingsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_SOS_EventLogSettings")),EventLogSettingsRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProfilesRows() As ProfilesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("SOS_Profiles")),ProfilesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSystemDriversRows() As SystemDriversRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_SOS_SystemDrivers")),SystemDriversRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetVirusRows() As VirusRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Virus_FK00")),VirusRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetVideoRows() As VideoRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Video_FK00")),VideoRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTasksRows() As TasksRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tasks_FK00")),TasksRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSystemInfoRows() As SystemInfoRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("System_FK00")),SystemInfoRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSoftwareRows() As SoftwareRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Software_FK00")),SoftwareRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSharesRows() As SharesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Shares_FK00")),SharesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetServicesRows() As ServicesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Services_FK00")),ServicesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRegistryRows() As RegistryRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Registry_SOS")),RegistryRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetQFERows() As QFERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("QFE_FK00")),QFERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProcessesRows() As ProcessesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Processes_FK00")),ProcessesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPrintersRows() As PrintersRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Printers_FK00")),PrintersRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPortsRows() As PortsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Ports_FK00")),PortsRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPCRows() As PCRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("PC_FK00")),PCRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOSRows() As OSRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("OS_FK00")),OSRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNetConfigRows() As NetConfigRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("NetConfig_FK00")),NetConfigRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNetAdapterRows() As NetAdapterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("NetAdapter_FK00")),NetAdapterRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMouseRows() As MouseRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Mouse_FK00")),MouseRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMotherboardRows() As MotherboardRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Motherboard_FK00")),MotherboardRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMonitorRows() As MonitorRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Monitor_FK00")),MonitorRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetModemRows() As ModemRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Modem_FK00")),ModemRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMemoryRows() As MemoryRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Memory_FK00")),MemoryRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFileInfoRows() As FileInfoRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_FileInfo_SOS")),FileInfoRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEventLogsRows() As EventLogsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Events_FK00")),EventLogsRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDrivesRows() As DrivesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Drives_FK00")),DrivesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDisksRows() As DisksRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Disks_FK00")),DisksRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDevicesRows() As DevicesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Devices_FK00")),DevicesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCPURows() As CPURow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("CPU_FK00")),CPURow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetComponentsRows() As ComponentsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Components_FK00")),ComponentsRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBIOSRows() As BIOSRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("BIOS_FK00")),BIOSRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAutoUpdateRows() As AutoUpdateRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("AutoUpdate_FK00")),AutoUpdateRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAdminsRows() As AdminsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Admins_FK00")),AdminsRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAccountsRows() As AccountsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Accounts_FK00")),AccountsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SystemInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemInfo As SystemInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemInfo = CType(Me.Table,SystemInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_System() As String
            Get
                Return CType(Me(Me.tableSystemInfo.ID_SystemColumn),String)
            End Get
            Set
                Me(Me.tableSystemInfo.ID_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property System_Manufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemInfo.System_ManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'System_Manufacturer' in table 'SystemInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemInfo.System_ManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property System_Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemInfo.System_ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'System_Model' in table 'SystemInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemInfo.System_ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property System_SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemInfo.System_SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'System_SerialNumber' in table 'SystemInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemInfo.System_SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property System_UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemInfo.System_UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'System_UUID' in table 'SystemInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemInfo.System_UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("System_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("System_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystem_ManufacturerNull() As Boolean
            Return Me.IsNull(Me.tableSystemInfo.System_ManufacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystem_ManufacturerNull()
            Me(Me.tableSystemInfo.System_ManufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystem_ModelNull() As Boolean
            Return Me.IsNull(Me.tableSystemInfo.System_ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystem_ModelNull()
            Me(Me.tableSystemInfo.System_ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystem_SerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableSystemInfo.System_SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystem_SerialNumberNull()
            Me(Me.tableSystemInfo.System_SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystem_UUIDNull() As Boolean
            Return Me.IsNull(Me.tableSystemInfo.System_UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystem_UUIDNull()
            Me(Me.tableSystemInfo.System_UUIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TasksRow
        Inherits Global.System.Data.DataRow
        
        Private tableTasks As TasksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTasks = CType(Me.Table,TasksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Tasks() As String
            Get
                Return CType(Me(Me.tableTasks.ID_TasksColumn),String)
            End Get
            Set
                Me(Me.tableTasks.ID_TasksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Task_ID() As Integer
            Get
                Return CType(Me(Me.tableTasks.Task_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTasks.Task_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Task_JobName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_JobNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_JobName' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_JobNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Task_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_State' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_StateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
