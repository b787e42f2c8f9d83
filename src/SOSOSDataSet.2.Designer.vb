Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SOSOSDataSet = CType(MyBase.Clone,SOSOSDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Accounts")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsDataTable(ds.Tables("Accounts")))
            End If
            If (Not (ds.Tables("Admins")) Is Nothing) Then
                MyBase.Tables.Add(New AdminsDataTable(ds.Tables("Admins")))
            End If
            If (Not (ds.Tables("AutoUpdate")) Is Nothing) Then
                MyBase.Tables.Add(New AutoUpdateDataTable(ds.Tables("AutoUpdate")))
            End If
            If (Not (ds.Tables("BIOS")) Is Nothing) Then
                MyBase.Tables.Add(New BIOSDataTable(ds.Tables("BIOS")))
            End If
            If (Not (ds.Tables("Components")) Is Nothing) Then
                MyBase.Tables.Add(New ComponentsDataTable(ds.Tables("Components")))
            End If
            If (Not (ds.Tables("CPU")) Is Nothing) Then
                MyBase.Tables.Add(New CPUDataTable(ds.Tables("CPU")))
            End If
            If (Not (ds.Tables("Devices")) Is Nothing) Then
                MyBase.Tables.Add(New DevicesDataTable(ds.Tables("Devices")))
            End If
            If (Not (ds.Tables("Disks")) Is Nothing) Then
                MyBase.Tables.Add(New DisksDataTable(ds.Tables("Disks")))
            End If
            If (Not (ds.Tables("Drives")) Is Nothing) Then
                MyBase.Tables.Add(New DrivesDataTable(ds.Tables("Drives")))
            End If
            If (Not (ds.Tables("EventLogs")) Is Nothing) Then
                MyBase.Tables.Add(New EventLogsDataTable(ds.Tables("EventLogs")))
            End If
            If (Not (ds.Tables("FileInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FileInfoDataTable(ds.Tables("FileInfo")))
            End If
            If (Not (ds.Tables("Memory")) Is Nothing) Then
                MyBase.Tables.Add(New MemoryDataTable(ds.Tables("Memory")))
            End If
            If (Not (ds.Tables("Modem")) Is Nothing) Then
                MyBase.Tables.Add(New ModemDataTable(ds.Tables("Modem")))
            End If
            If (Not (ds.Tables("Monitor")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorDataTable(ds.Tables("Monitor")))
            End If
            If (Not (ds.Tables("Motherboard")) Is Nothing) Then
                MyBase.Tables.Add(New MotherboardDataTable(ds.Tables("Motherboard")))
            End If
            If (Not (ds.Tables("Mouse")) Is Nothing) Then
                MyBase.Tables.Add(New MouseDataTable(ds.Tables("Mouse")))
            End If
            If (Not (ds.Tables("NetAdapter")) Is Nothing) Then
                MyBase.Tables.Add(New NetAdapterDataTable(ds.Tables("NetAdapter")))
            End If
            If (Not (ds.Tables("NetConfig")) Is Nothing) Then
                MyBase.Tables.Add(New NetConfigDataTable(ds.Tables("NetConfig")))
            End If
            If (Not (ds.Tables("OS")) Is Nothing) Then
                MyBase.Tables.Add(New OSDataTable(ds.Tables("OS")))
            End If
            If (Not (ds.Tables("PC")) Is Nothing) Then
                MyBase.Tables.Add(New PCDataTable(ds.Tables("PC")))
            End If
            If (Not (ds.Tables("Permissions")) Is Nothing) Then
                MyBase.Tables.Add(New PermissionsDataTable(ds.Tables("Permissions")))
            End If
            If (Not (ds.Tables("Ports")) Is Nothing) Then
                MyBase.Tables.Add(New PortsDataTable(ds.Tables("Ports")))
            End If
            If (Not (ds.Tables("Printers")) Is Nothing) Then
                MyBase.Tables.Add(New PrintersDataTable(ds.Tables("Printers")))
            End If
            If (Not (ds.Tables("Processes")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessesDataTable(ds.Tables("Processes")))
            End If
            If (Not (ds.Tables("QFE")) Is Nothing) Then
                MyBase.Tables.Add(New QFEDataTable(ds.Tables("QFE")))
            End If
            If (Not (ds.Tables("Registry")) Is Nothing) Then
                MyBase.Tables.Add(New RegistryDataTable(ds.Tables("Registry")))
            End If
            If (Not (ds.Tables("Services")) Is Nothing) Then
                MyBase.Tables.Add(New ServicesDataTable(ds.Tables("Services")))
            End If
            If (Not (ds.Tables("Shares")) Is Nothing) Then
                MyBase.Tables.Add(New SharesDataTable(ds.Tables("Shares")))
            End If
            If (Not (ds.Tables("Software")) Is Nothing) Then
                MyBase.Tables.Add(New SoftwareDataTable(ds.Tables("Software")))
            End If
            If (Not (ds.Tables("SOS")) Is Nothing) Then
                MyBase.Tables.Add(New SOSDataTable(ds.Tables("SOS")))
            End If
            If (Not (ds.Tables("SystemInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SystemInfoDataTable(ds.Tables("SystemInfo")))
            End If
            If (Not (ds.Tables("Tasks")) Is Nothing) Then
                MyBase.Tables.Add(New TasksDataTable(ds.Tables("Tasks")))
            End If
            If (Not (ds.Tables("UserLogin")) Is Nothing) Then
                MyBase.Tables.Add(New UserLoginDataTable(ds.Tables("UserLogin")))
            End If
            If (Not (ds.Tables("Video")) Is Nothing) Then
                MyBase.Tables.Add(New VideoDataTable(ds.Tables("Video")))
            End If
            If (Not (ds.Tables("Virus")) Is Nothing) Then
                MyBase.Tables.Add(New VirusDataTable(ds.Tables("Virus")))
            End If
            If (Not (ds.Tables("SystemDrivers")) Is Nothing) Then
                MyBase.Tables.Add(New SystemDriversDataTable(ds.Tables("SystemDrivers")))
            End If
            If (Not (ds.Tables("Profiles")) Is Nothing) Then
                MyBase.Tables.Add(New ProfilesDataTable(ds.Tables("Profiles")))
            End If
            If (Not (ds.Tables("Startup")) Is Nothing) Then
                MyBase.Tables.Add(New StartupDataTable(ds.Tables("Startup")))
            End If
            If (Not (ds.Tables("Email")) Is Nothing) Then
                MyBase.Tables.Add(New EmailDataTable(ds.Tables("Email")))
            End If
            If (Not (ds.Tables("Mapped")) Is Nothing) Then
                MyBase.Tables.Add(New MappedDataTable(ds.Tables("Mapped")))
            End If
            If (Not (ds.Tables("Desktop")) Is Nothing) Then
                MyBase.Tables.Add(New DesktopDataTable(ds.Tables("Desktop")))
            End If
            If (Not (ds.Tables("Internet")) Is Nothing) Then
                MyBase.Tables.Add(New InternetDataTable(ds.Tables("Internet")))
            End If
            If (Not (ds.Tables("EventLogSettings")) Is Nothing) Then
                MyBase.Tables.Add(New EventLogSettingsDataTable(ds.Tables("EventLogSettings")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccounts = CType(MyBase.Tables("Accounts"),AccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccounts) Is Nothing) Then
                Me.tableAccounts.InitVars
            End If
        End If
        Me.tableAdmins = CType(MyBase.Tables("Admins"),AdminsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmins) Is Nothing) Then
                Me.tableAdmins.InitVars
            End If
        End If
        Me.tableAutoUpdate = CType(MyBase.Tables("AutoUpdate"),AutoUpdateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAutoUpdate) Is Nothing) Then
                Me.tableAutoUpdate.InitVars
            End If
        End If
        Me.tableBIOS = CType(MyBase.Tables("BIOS"),BIOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBIOS) Is Nothing) Then
                Me.tableBIOS.InitVars
            End If
        End If
        Me.tableComponents = CType(MyBase.Tables("Components"),ComponentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComponents) Is Nothing) Then
                Me.tableComponents.InitVars
            End If
        End If
        Me.tableCPU = CType(MyBase.Tables("CPU"),CPUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCPU) Is Nothing) Then
                Me.tableCPU.InitVars
            End If
        End If
        Me.tableDevices = CType(MyBase.Tables("Devices"),DevicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDevices) Is Nothing) Then
                Me.tableDevices.InitVars
            End If
        End If
        Me.tableDisks = CType(MyBase.Tables("Disks"),DisksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDisks) Is Nothing) Then
                Me.tableDisks.InitVars
            End If
        End If
        Me.tableDrives = CType(MyBase.Tables("Drives"),DrivesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDrives) Is Nothing) Then
                Me.tableDrives.InitVars
            End If
        End If
        Me.tableEventLogs = CType(MyBase.Tables("EventLogs"),EventLogsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventLogs) Is Nothing) Then
                Me.tableEventLogs.InitVars
            End If
        End If
        Me.tableFileInfo = CType(MyBase.Tables("FileInfo"),FileInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileInfo) Is Nothing) Then
                Me.tableFileInfo.InitVars
            End If
        End If
        Me.tableMemory = CType(MyBase.Tables("Memory"),MemoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemory) Is Nothing) Then
                Me.tableMemory.InitVars
            End If
        End If
        Me.tableModem = CType(MyBase.Tables("Modem"),ModemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModem) Is Nothing) Then
                Me.tableModem.InitVars
            End If
        End If
        Me.tableMonitor = CType(MyBase.Tables("Monitor"),MonitorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitor) Is Nothing) Then
                Me.tableMonitor.InitVars
            End If
        End If
        Me.tableMotherboard = CType(MyBase.Tables("Motherboard"),MotherboardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMotherboard) Is Nothing) Then
                Me.tableMotherboard.InitVars
            End If
        End If
        Me.tableMouse = CType(MyBase.Tables("Mouse"),MouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMouse) Is Nothing) Then
                Me.tableMouse.InitVars
            End If
        End If
        Me.tableNetAdapter = CType(MyBase.Tables("NetAdapter"),NetAdapterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNetAdapter) Is Nothing) Then
                Me.tableNetAdapter.InitVars
            End If
        End If
        Me.tableNetConfig = CType(MyBase.Tables("NetConfig"),NetConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNetConfig) Is Nothing) Then
                Me.tableNetConfig.InitVars
            End If
        End If
        Me.tableOS = CType(MyBase.Tables("OS"),OSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOS) Is Nothing) Then
                Me.tableOS.InitVars
            End If
        End If
        Me.tablePC = CType(MyBase.Tables("PC"),PCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePC) Is Nothing) Then
                Me.tablePC.InitVars
            End If
        End If
        Me.tablePermissions = CType(MyBase.Tables("Permissions"),PermissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePermissions) Is Nothing) Then
                Me.tablePermissions.InitVars
            End If
        End If
        Me.tablePorts = CType(MyBase.Tables("Ports"),PortsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePorts) Is Nothing) Then
                Me.tablePorts.InitVars
            End If
        End If
        Me.tablePrinters = CType(MyBase.Tables("Printers"),PrintersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrinters) Is Nothing) Then
                Me.tablePrinters.InitVars
            End If
        End If
        Me.tableProcesses = CType(MyBase.Tables("Processes"),ProcessesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcesses) Is Nothing) Then
                Me.tableProcesses.InitVars
            End If
        End If
        Me.tableQFE = CType(MyBase.Tables("QFE"),QFEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQFE) Is Nothing) Then
                Me.tableQFE.InitVars
            End If
        End If
        Me.tableRegistry = CType(MyBase.Tables("Registry"),RegistryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegistry) Is Nothing) Then
                Me.tableRegistry.InitVars
            End If
        End If
        Me.tableServices = CType(MyBase.Tables("Services"),ServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServices) Is Nothing) Then
                Me.tableServices.InitVars
            End If
        End If
        Me.tableShares = CType(MyBase.Tables("Shares"),SharesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShares) Is Nothing) Then
                Me.tableShares.InitVars
            End If
        End If
        Me.tableSoftware = CType(MyBase.Tables("Software"),SoftwareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSoftware) Is Nothing) Then
                Me.tableSoftware.InitVars
            End If
        End If
        Me.tableSOS = CType(MyBase.Tables("SOS"),SOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOS) Is Nothing) Then
                Me.tableSOS.InitVars
            End If
        End If
        Me.tableSystemInfo = CType(MyBase.Tables("SystemInfo"),SystemInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemInfo) Is Nothing) Then
                Me.tableSystemInfo.InitVars
            End If
        End If
        Me.tableTasks = CType(MyBase.Tables("Tasks"),TasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTasks) Is Nothing) Then
                Me.tableTasks.InitVars
            End If
        End If
        Me.tableUserLogin = CType(MyBase.Tables("UserLogin"),UserLoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserLogin) Is Nothing) Then
                Me.tableUserLogin.InitVars
            End If
        End If
        Me.tableVideo = CType(MyBase.Tables("Video"),VideoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVideo) Is Nothing) Then
                Me.tableVideo.InitVars
            End If
        End If
        Me.tableVirus = CType(MyBase.Tables("Virus"),VirusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVirus) Is Nothing) Then
                Me.tableVirus.InitVars
            End If
        End If
        Me.tableSystemDrivers = CType(MyBase.Tables("SystemDrivers"),SystemDriversDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemDrivers) Is Nothing) Then
                Me.tableSystemDrivers.InitVars
            End If
        End If
        Me.tableProfiles = CType(MyBase.Tables("Profiles"),ProfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProfiles) Is Nothing) Then
                Me.tableProfiles.InitVars
            End If
        End If
        Me.tableStartup = CType(MyBase.Tables("Startup"),StartupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStartup) Is Nothing) Then
                Me.tableStartup.InitVars
            End If
        End If
        Me.tableEmail = CType(MyBase.Tables("Email"),EmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail) Is Nothing) Then
                Me.tableEmail.InitVars
            End If
        End If
        Me.tableMapped = CType(MyBase.Tables("Mapped"),MappedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMapped) Is Nothing) Then
                Me.tableMapped.InitVars
            End If
        End If
        Me.tableDesktop = CType(MyBase.Tables("Desktop"),DesktopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesktop) Is Nothing) Then
                Me.tableDesktop.InitVars
            End If
        End If
        Me.tableInternet = CType(MyBase.Tables("Internet"),InternetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInternet) Is Nothing) Then
                Me.tableInternet.InitVars
            End If
        End If
        Me.tableEventLogSettings = CType(MyBase.Tables("EventLogSettings"),EventLogSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventLogSettings) Is Nothing) Then
                Me.tableEventLogSettings.InitVars
            End If
        End If
        Me.relationAccounts_FK00 = Me.Relations("Accounts_FK00")
        Me.relationAdmins_FK00 = Me.Relations("Admins_FK00")
        Me.relationAutoUpdate_FK00 = Me.Relations("AutoUpdate_FK00")
        Me.relationBIOS_FK00 = Me.Relations("BIOS_FK00")
        Me.relationComponents_FK00 = Me.Relations("Components_FK00")
        Me.relationCPU_FK00 = Me.Relations("CPU_FK00")
        Me.relationDevices_FK00 = Me.Relations("Devices_FK00")
        Me.relationDisks_FK00 = Me.Relations("Disks_FK00")
        Me.relationDrives_FK00 = Me.Relations("Drives_FK00")
        Me.relationEvents_FK00 = Me.Relations("Events_FK00")
        Me.relationFK_FileInfo_SOS = Me.Relations("FK_FileInfo_SOS")
        Me.relationMemory_FK00 = Me.Relations("Memory_FK00")
        Me.relationModem_FK00 = Me.Relations("Modem_FK00")
        Me.relationMonitor_FK00 = Me.Relations("Monitor_FK00")
        Me.relationMotherboard_FK00 = Me.Relations("Motherboard_FK00")
        Me.relationMouse_FK00 = Me.Relations("Mouse_FK00")
        Me.relationNetAdapter_FK00 = Me.Relations("NetAdapter_FK00")
        Me.relationNetConfig_FK00 = Me.Relations("NetConfig_FK00")
        Me.relationOS_FK00 = Me.Relations("OS_FK00")
        Me.relationPC_FK00 = Me.Relations("PC_FK00")
        Me.relationFK_Permissions_Shares = Me.Relations("FK_Permissions_Shares")
        Me.relationPorts_FK00 = Me.Relations("Ports_FK00")
        Me.relationPrinters_FK00 = Me.Relations("Printers_FK00")
        Me.relationProcesses_FK00 = Me.Relations("Processes_FK00")
        Me.relationQFE_FK00 = Me.Relations("QFE_FK00")
        Me.relationFK_Registry_SOS = Me.Relations("FK_Registry_SOS")
        Me.relationServices_FK00 = Me.Relations("Services_FK00")
        Me.relationShares_FK00 = Me.Relations("Shares_FK00")
        Me.relationSoftware_FK00 = Me.Relations("Software_FK00")
        Me.relationSystem_FK00 = Me.Relations("System_FK00")
        Me.relationTasks_FK00 = Me.Relations("Tasks_FK00")
        Me.relationVideo_FK00 = Me.Relations("Video_FK00")
        Me.relationVirus_FK00 = Me.Relations("Virus_FK00")
        Me.relationFK_SOS_SystemDrivers = Me.Relations("FK_SOS_SystemDrivers")
        Me.relationSOS_Profiles = Me.Relations("SOS_Profiles")
        Me.relationProfiles_Startup = Me.Relations("Profiles_Startup")
        Me.relationProfiles_Email = Me.Relations("Profiles_Email")
        Me.relationProfiles_Mapped1 = Me.Relations("Profiles_Mapped1")
        Me.relationProfiles_Desktop = Me.Relations("Profiles_Desktop")
        Me.relationProfiles_InternetExplorer = Me.Relations("Profiles_InternetExplorer")
        Me.relationFK_SOS_EventLogSettings = Me.Relations("FK_SOS_EventLogSettings")
    End Sub
    
End Class
