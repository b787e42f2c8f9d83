Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SOSOSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SOSOSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccounts = New AccountsDataTable()
        MyBase.Tables.Add(Me.tableAccounts)
        Me.tableAdmins = New AdminsDataTable()
        MyBase.Tables.Add(Me.tableAdmins)
        Me.tableAutoUpdate = New AutoUpdateDataTable()
        MyBase.Tables.Add(Me.tableAutoUpdate)
        Me.tableBIOS = New BIOSDataTable()
        MyBase.Tables.Add(Me.tableBIOS)
        Me.tableComponents = New ComponentsDataTable()
        MyBase.Tables.Add(Me.tableComponents)
        Me.tableCPU = New CPUDataTable()
        MyBase.Tables.Add(Me.tableCPU)
        Me.tableDevices = New DevicesDataTable()
        MyBase.Tables.Add(Me.tableDevices)
        Me.tableDisks = New DisksDataTable()
        MyBase.Tables.Add(Me.tableDisks)
        Me.tableDrives = New DrivesDataTable()
        MyBase.Tables.Add(Me.tableDrives)
        Me.tableEventLogs = New EventLogsDataTable()
        MyBase.Tables.Add(Me.tableEventLogs)
        Me.tableFileInfo = New FileInfoDataTable()
        MyBase.Tables.Add(Me.tableFileInfo)
        Me.tableMemory = New MemoryDataTable()
        MyBase.Tables.Add(Me.tableMemory)
        Me.tableModem = New ModemDataTable()
        MyBase.Tables.Add(Me.tableModem)
        Me.tableMonitor = New MonitorDataTable()
        MyBase.Tables.Add(Me.tableMonitor)
        Me.tableMotherboard = New MotherboardDataTable()
        MyBase.Tables.Add(Me.tableMotherboard)
        Me.tableMouse = New MouseDataTable()
        MyBase.Tables.Add(Me.tableMouse)
        Me.tableNetAdapter = New NetAdapterDataTable()
        MyBase.Tables.Add(Me.tableNetAdapter)
        Me.tableNetConfig = New NetConfigDataTable()
        MyBase.Tables.Add(Me.tableNetConfig)
        Me.tableOS = New OSDataTable()
        MyBase.Tables.Add(Me.tableOS)
        Me.tablePC = New PCDataTable()
        MyBase.Tables.Add(Me.tablePC)
        Me.tablePermissions = New PermissionsDataTable()
        MyBase.Tables.Add(Me.tablePermissions)
        Me.tablePorts = New PortsDataTable()
        MyBase.Tables.Add(Me.tablePorts)
        Me.tablePrinters = New PrintersDataTable()
        MyBase.Tables.Add(Me.tablePrinters)
        Me.tableProcesses = New ProcessesDataTable()
        MyBase.Tables.Add(Me.tableProcesses)
        Me.tableQFE = New QFEDataTable()
        MyBase.Tables.Add(Me.tableQFE)
        Me.tableRegistry = New RegistryDataTable()
        MyBase.Tables.Add(Me.tableRegistry)
        Me.tableServices = New ServicesDataTable()
        MyBase.Tables.Add(Me.tableServices)
        Me.tableShares = New SharesDataTable()
        MyBase.Tables.Add(Me.tableShares)
        Me.tableSoftware = New SoftwareDataTable()
        MyBase.Tables.Add(Me.tableSoftware)
        Me.tableSOS = New SOSDataTable()
        MyBase.Tables.Add(Me.tableSOS)
        Me.tableSystemInfo = New SystemInfoDataTable()
        MyBase.Tables.Add(Me.tableSystemInfo)
        Me.tableTasks = New TasksDataTable()
        MyBase.Tables.Add(Me.tableTasks)
        Me.tableUserLogin = New UserLoginDataTable()
        MyBase.Tables.Add(Me.tableUserLogin)
        Me.tableVideo = New VideoDataTable()
        MyBase.Tables.Add(Me.tableVideo)
        Me.tableVirus = New VirusDataTable()
        MyBase.Tables.Add(Me.tableVirus)
        Me.tableSystemDrivers = New SystemDriversDataTable()
        MyBase.Tables.Add(Me.tableSystemDrivers)
        Me.tableProfiles = New ProfilesDataTable()
        MyBase.Tables.Add(Me.tableProfiles)
        Me.tableStartup = New StartupDataTable()
        MyBase.Tables.Add(Me.tableStartup)
        Me.tableEmail = New EmailDataTable()
        MyBase.Tables.Add(Me.tableEmail)
        Me.tableMapped = New MappedDataTable()
        MyBase.Tables.Add(Me.tableMapped)
        Me.tableDesktop = New DesktopDataTable()
        MyBase.Tables.Add(Me.tableDesktop)
        Me.tableInternet = New InternetDataTable()
        MyBase.Tables.Add(Me.tableInternet)
        Me.tableEventLogSettings = New EventLogSettingsDataTable()
        MyBase.Tables.Add(Me.tableEventLogSettings)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("Accounts_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAccounts.ID_AccountColumn})
        Me.tableAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Admins_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAdmins.ID_AdminColumn})
        Me.tableAdmins.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("AutoUpdate_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAutoUpdate.ID_AutoUpdateColumn})
        Me.tableAutoUpdate.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("BIOS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableBIOS.ID_BIOSColumn})
        Me.tableBIOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Components_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableComponents.ID_ComponentColumn})
        Me.tableComponents.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("CPU_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCPU.ID_CPUColumn})
        Me.tableCPU.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Devices_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDevices.ID_DeviceColumn})
        Me.tableDevices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Disks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDisks.ID_DiskColumn})
        Me.tableDisks.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Drives_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDrives.ID_DriveColumn})
        Me.tableDrives.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Events_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogs.ID_EventColumn})
        Me.tableEventLogs.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FileInfo_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFileInfo.ID_FileInfoColumn})
        Me.tableFileInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Memory_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMemory.ID_MemoryColumn})
        Me.tableMemory.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Modem_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModem.ID_ModemColumn})
        Me.tableModem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Monitor_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMonitor.ID_MonitorColumn})
        Me.tableMonitor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Motherboard_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMotherboard.ID_MotherboardColumn})
        Me.tableMotherboard.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Mouse_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMouse.ID_MouseColumn})
        Me.tableMouse.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("NetAdapter_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetAdapter.ID_NetAdapterColumn})
        Me.tableNetAdapter.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("NetConfig_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetConfig.ID_NetConfigColumn})
        Me.tableNetConfig.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("OS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOS.ID_OSColumn})
        Me.tableOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("PC_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePC.ID_PCColumn})
        Me.tablePC.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Permissions_Shares", New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn, Me.tableShares.Share_DescColumn}, New Global.System.Data.DataColumn() {Me.tablePermissions.ID_PermColumn, Me.tablePermissions.Perm_TargetColumn})
        Me.tablePermissions.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Ports_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePorts.ID_PortsColumn})
        Me.tablePorts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Printers_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePrinters.ID_PrinterColumn})
        Me.tablePrinters.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Processes_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProcesses.ID_ProcessColumn})
        Me.tableProcesses.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("QFE_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableQFE.ID_QFEColumn})
        Me.tableQFE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Registry_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRegistry.ID_RegistryColumn})
        Me.tableRegistry.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Services_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableServices.ID_ServiceColumn})
        Me.tableServices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Shares_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn})
        Me.tableShares.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Software_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSoftware.ID_SoftwareColumn})
        Me.tableSoftware.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("System_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemInfo.ID_SystemColumn})
        Me.tableSystemInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Tasks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.ID_TasksColumn})
        Me.tableTasks.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Video_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVideo.ID_VideoColumn})
        Me.tableVideo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Virus_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVirus.ID_VirusColumn})
        Me.tableVirus.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOS_SystemDrivers", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemDrivers.ID_DriverColumn})
        Me.tableSystemDrivers.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("SOS_Profiles", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn})
        Me.tableProfiles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Startup", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableStartup.ID_StartupColumn, Me.tableStartup.ID_ProfileColumn})
        Me.tableStartup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Email", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableEmail.ID_EmailColumn, Me.tableEmail.ID_ProfileColumn})
        Me.tableEmail.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Mapped1", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableMapped.ID_MappedColumn, Me.tableMapped.ID_ProfileColumn})
        Me.tableMapped.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_Desktop", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableDesktop.ID_DesktopColumn, Me.tableDesktop.ID_ProfileColumn})
        Me.tableDesktop.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("Profiles_InternetExplorer", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableInternet.ID_InternetColumn, Me.tableInternet.ID_ProfileColumn})
        Me.tableInternet.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOS_EventLogSettings", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogSettings.ID_EventSettingsColumn})
        Me.tableEventLogSettings.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.None
        Me.relationAccounts_FK00 = New Global.System.Data.DataRelation("Accounts_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAccounts.ID_AccountColumn}, false)
        Me.Relations.Add(Me.relationAccounts_FK00)
        Me.relationAdmins_FK00 = New Global.System.Data.DataRelation("Admins_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAdmins.ID_AdminColumn}, false)
        Me.Relations.Add(Me.relationAdmins_FK00)
        Me.relationAutoUpdate_FK00 = New Global.System.Data.DataRelation("AutoUpdate_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAutoUpdate.ID_AutoUpdateColumn}, false)
        Me.Relations.Add(Me.relationAutoUpdate_FK00)
        Me.relationBIOS_FK00 = New Global.System.Data.DataRelation("BIOS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableBIOS.ID_BIOSColumn}, false)
        Me.Relations.Add(Me.relationBIOS_FK00)
        Me.relationComponents_FK00 = New Global.System.Data.DataRelation("Components_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableComponents.ID_ComponentColumn}, false)
        Me.Relations.Add(Me.relationComponents_FK00)
        Me.relationCPU_FK00 = New Global.System.Data.DataRelation("CPU_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCPU.ID_CPUColumn}, false)
        Me.Relations.Add(Me.relationCPU_FK00)
        Me.relationDevices_FK00 = New Global.System.Data.DataRelation("Devices_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDevices.ID_DeviceColumn}, false)
        Me.Relations.Add(Me.relationDevices_FK00)
        Me.relationDisks_FK00 = New Global.System.Data.DataRelation("Disks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDisks.ID_DiskColumn}, false)
        Me.Relations.Add(Me.relationDisks_FK00)
        Me.relationDrives_FK00 = New Global.System.Data.DataRelation("Drives_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDrives.ID_DriveColumn}, false)
        Me.Relations.Add(Me.relationDrives_FK00)
        Me.relationEvents_FK00 = New Global.System.Data.DataRelation("Events_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogs.ID_EventColumn}, false)
        Me.Relations.Add(Me.relationEvents_FK00)
        Me.relationFK_FileInfo_SOS = New Global.System.Data.DataRelation("FK_FileInfo_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFileInfo.ID_FileInfoColumn}, false)
        Me.Relations.Add(Me.relationFK_FileInfo_SOS)
        Me.relationMemory_FK00 = New Global.System.Data.DataRelation("Memory_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMemory.ID_MemoryColumn}, false)
        Me.Relations.Add(Me.relationMemory_FK00)
        Me.relationModem_FK00 = New Global.System.Data.DataRelation("Modem_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModem.ID_ModemColumn}, false)
        Me.Relations.Add(Me.relationModem_FK00)
        Me.relationMonitor_FK00 = New Global.System.Data.DataRelation("Monitor_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMonitor.ID_MonitorColumn}, false)
        Me.Relations.Add(Me.relationMonitor_FK00)
        Me.relationMotherboard_FK00 = New Global.System.Data.DataRelation("Motherboard_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMotherboard.ID_MotherboardColumn}, false)
        Me.Relations.Add(Me.relationMotherboard_FK00)
        Me.relationMouse_FK00 = New Global.System.Data.DataRelation("Mouse_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMouse.ID_MouseColumn}, false)
        Me.Relations.Add(Me.relationMouse_FK00)
        Me.relationNetAdapter_FK00 = New Global.System.Data.DataRelation("NetAdapter_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetAdapter.ID_NetAdapterColumn}, false)
        Me.Relations.Add(Me.relationNetAdapter_FK00)
        Me.relationNetConfig_FK00 = New Global.System.Data.DataRelation("NetConfig_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableNetConfig.ID_NetConfigColumn}, false)
        Me.Relations.Add(Me.relationNetConfig_FK00)
        Me.relationOS_FK00 = New Global.System.Data.DataRelation("OS_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOS.ID_OSColumn}, false)
        Me.Relations.Add(Me.relationOS_FK00)
        Me.relationPC_FK00 = New Global.System.Data.DataRelation("PC_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePC.ID_PCColumn}, false)
        Me.Relations.Add(Me.relationPC_FK00)
        Me.relationFK_Permissions_Shares = New Global.System.Data.DataRelation("FK_Permissions_Shares", New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn, Me.tableShares.Share_DescColumn}, New Global.System.Data.DataColumn() {Me.tablePermissions.ID_PermColumn, Me.tablePermissions.Perm_TargetColumn}, false)
        Me.Relations.Add(Me.relationFK_Permissions_Shares)
        Me.relationPorts_FK00 = New Global.System.Data.DataRelation("Ports_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePorts.ID_PortsColumn}, false)
        Me.Relations.Add(Me.relationPorts_FK00)
        Me.relationPrinters_FK00 = New Global.System.Data.DataRelation("Printers_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePrinters.ID_PrinterColumn}, false)
        Me.Relations.Add(Me.relationPrinters_FK00)
        Me.relationProcesses_FK00 = New Global.System.Data.DataRelation("Processes_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProcesses.ID_ProcessColumn}, false)
        Me.Relations.Add(Me.relationProcesses_FK00)
        Me.relationQFE_FK00 = New Global.System.Data.DataRelation("QFE_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableQFE.ID_QFEColumn}, false)
        Me.Relations.Add(Me.relationQFE_FK00)
        Me.relationFK_Registry_SOS = New Global.System.Data.DataRelation("FK_Registry_SOS", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRegistry.ID_RegistryColumn}, false)
        Me.Relations.Add(Me.relationFK_Registry_SOS)
        Me.relationServices_FK00 = New Global.System.Data.DataRelation("Services_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableServices.ID_ServiceColumn}, false)
        Me.Relations.Add(Me.relationServices_FK00)
        Me.relationShares_FK00 = New Global.System.Data.DataRelation("Shares_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShares.ID_ShareColumn}, false)
        Me.Relations.Add(Me.relationShares_FK00)
        Me.relationSoftware_FK00 = New Global.System.Data.DataRelation("Software_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSoftware.ID_SoftwareColumn}, false)
        Me.Relations.Add(Me.relationSoftware_FK00)
        Me.relationSystem_FK00 = New Global.System.Data.DataRelation("System_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemInfo.ID_SystemColumn}, false)
        Me.Relations.Add(Me.relationSystem_FK00)
        Me.relationTasks_FK00 = New Global.System.Data.DataRelation("Tasks_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTasks.ID_TasksColumn}, false)
        Me.Relations.Add(Me.relationTasks_FK00)
        Me.relationVideo_FK00 = New Global.System.Data.DataRelation("Video_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVideo.ID_VideoColumn}, false)
        Me.Relations.Add(Me.relationVideo_FK00)
        Me.relationVirus_FK00 = New Global.System.Data.DataRelation("Virus_FK00", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVirus.ID_VirusColumn}, false)
        Me.Relations.Add(Me.relationVirus_FK00)
        Me.relationFK_SOS_SystemDrivers = New Global.System.Data.DataRelation("FK_SOS_SystemDrivers", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSystemDrivers.ID_DriverColumn}, false)
        Me.Relations.Add(Me.relationFK_SOS_SystemDrivers)
        Me.relationSOS_Profiles = New Global.System.Data.DataRelation("SOS_Profiles", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn}, false)
        Me.Relations.Add(Me.relationSOS_Profiles)
        Me.relationProfiles_Startup = New Global.System.Data.DataRelation("Profiles_Startup", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableStartup.ID_StartupColumn, Me.tableStartup.ID_ProfileColumn}, false)
        Me.Relations.Add(Me.relationProfiles_Startup)
        Me.relationProfiles_Email = New Global.System.Data.DataRelation("Profiles_Email", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableEmail.ID_EmailColumn, Me.tableEmail.ID_ProfileColumn}, false)
        Me.Relations.Add(Me.relationProfiles_Email)
        Me.relationProfiles_Mapped1 = New Global.System.Data.DataRelation("Profiles_Mapped1", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableMapped.ID_MappedColumn, Me.tableMapped.ID_ProfileColumn}, false)
        Me.Relations.Add(Me.relationProfiles_Mapped1)
        Me.relationProfiles_Desktop = New Global.System.Data.DataRelation("Profiles_Desktop", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableDesktop.ID_DesktopColumn, Me.tableDesktop.ID_ProfileColumn}, false)
        Me.Relations.Add(Me.relationProfiles_Desktop)
        Me.relationProfiles_InternetExplorer = New Global.System.Data.DataRelation("Profiles_InternetExplorer", New Global.System.Data.DataColumn() {Me.tableProfiles.ID_ProfileColumn, Me.tableProfiles.ProfileColumn}, New Global.System.Data.DataColumn() {Me.tableInternet.ID_InternetColumn, Me.tableInternet.ID_ProfileColumn}, false)
        Me.Relations.Add(Me.relationProfiles_InternetExplorer)
        Me.relationFK_SOS_EventLogSettings = New Global.System.Data.DataRelation("FK_SOS_EventLogSettings", New Global.System.Data.DataColumn() {Me.tableSOS.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogSettings.ID_EventSettingsColumn}, false)
        Me.Relations.Add(Me.relationFK_SOS_EventLogSettings)
    End Sub
    
End Class
