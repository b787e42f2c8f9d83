<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("SOSOSDataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet

    Private tableAccounts As AccountsDataTable

    Private tableAdmins As AdminsDataTable

    Private tableAutoUpdate As AutoUpdateDataTable

    Private tableBIOS As BIOSDataTable

    Private tableComponents As ComponentsDataTable

    Private tableCPU As CPUDataTable

    Private tableDevices As DevicesDataTable

    Private tableDisks As DisksDataTable

    Private tableDrives As DrivesDataTable

    Private tableEventLogs As EventLogsDataTable

    Private tableFileInfo As FileInfoDataTable

    Private tableMemory As MemoryDataTable

    Private tableModem As ModemDataTable

    Private tableMonitor As MonitorDataTable

    Private tableMotherboard As MotherboardDataTable

    Private tableMouse As MouseDataTable

    Private tableNetAdapter As NetAdapterDataTable

    Private tableNetConfig As NetConfigDataTable

    Private tableOS As OSDataTable

    Private tablePC As PCDataTable

    Private tablePermissions As PermissionsDataTable

    Private tablePorts As PortsDataTable

    Private tablePrinters As PrintersDataTable

    Private tableProcesses As ProcessesDataTable

    Private tableQFE As QFEDataTable

    Private tableRegistry As RegistryDataTable

    Private tableServices As ServicesDataTable

    Private tableShares As SharesDataTable

    Private tableSoftware As SoftwareDataTable

    Private tableSOS As SOSDataTable

    Private tableSystemInfo As SystemInfoDataTable

    Private tableTasks As TasksDataTable

    Private tableUserLogin As UserLoginDataTable

    Private tableVideo As VideoDataTable

    Private tableVirus As VirusDataTable

    Private tableSystemDrivers As SystemDriversDataTable

    Private tableProfiles As ProfilesDataTable

    Private tableStartup As StartupDataTable

    Private tableEmail As EmailDataTable

    Private tableMapped As MappedDataTable

    Private tableDesktop As DesktopDataTable

    Private tableInternet As InternetDataTable

    Private tableEventLogSettings As EventLogSettingsDataTable

    Private relationAccounts_FK00 As Global.System.Data.DataRelation

    Private relationAdmins_FK00 As Global.System.Data.DataRelation

    Private relationAutoUpdate_FK00 As Global.System.Data.DataRelation

    Private relationBIOS_FK00 As Global.System.Data.DataRelation

    Private relationComponents_FK00 As Global.System.Data.DataRelation

    Private relationCPU_FK00 As Global.System.Data.DataRelation

    Private relationDevices_FK00 As Global.System.Data.DataRelation

    Private relationDisks_FK00 As Global.System.Data.DataRelation

    Private relationDrives_FK00 As Global.System.Data.DataRelation

    Private relationEvents_FK00 As Global.System.Data.DataRelation

    Private relationFK_FileInfo_SOS As Global.System.Data.DataRelation

    Private relationMemory_FK00 As Global.System.Data.DataRelation

    Private relationModem_FK00 As Global.System.Data.DataRelation

    Private relationMonitor_FK00 As Global.System.Data.DataRelation

    Private relationMotherboard_FK00 As Global.System.Data.DataRelation

    Private relationMouse_FK00 As Global.System.Data.DataRelation

    Private relationNetAdapter_FK00 As Global.System.Data.DataRelation

    Private relationNetConfig_FK00 As Global.System.Data.DataRelation

    Private relationOS_FK00 As Global.System.Data.DataRelation

    Private relationPC_FK00 As Global.System.Data.DataRelation

    Private relationFK_Permissions_Shares As Global.System.Data.DataRelation

    Private relationPorts_FK00 As Global.System.Data.DataRelation

    Private relationPrinters_FK00 As Global.System.Data.DataRelation

    Private relationProcesses_FK00 As Global.System.Data.DataRelation

    Private relationQFE_FK00 As Global.System.Data.DataRelation

    Private relationFK_Registry_SOS As Global.System.Data.DataRelation

    Private relationServices_FK00 As Global.System.Data.DataRelation

    Private relationShares_FK00 As Global.System.Data.DataRelation

    Private relationSoftware_FK00 As Global.System.Data.DataRelation

    Private relationSystem_FK00 As Global.System.Data.DataRelation

    Private relationTasks_FK00 As Global.System.Data.DataRelation

    Private relationVideo_FK00 As Global.System.Data.DataRelation

    Private relationVirus_FK00 As Global.System.Data.DataRelation

    Private relationFK_SOS_SystemDrivers As Global.System.Data.DataRelation

    Private relationSOS_Profiles As Global.System.Data.DataRelation

    Private relationProfiles_Startup As Global.System.Data.DataRelation

    Private relationProfiles_Email As Global.System.Data.DataRelation

    Private relationProfiles_Mapped1 As Global.System.Data.DataRelation

    Private relationProfiles_Desktop As Global.System.Data.DataRelation

    Private relationProfiles_InternetExplorer As Global.System.Data.DataRelation

    Private relationFK_SOS_EventLogSettings As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Accounts() As AccountsDataTable
        Get
            Return Me.tableAccounts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Admins() As AdminsDataTable
        Get
            Return Me.tableAdmins
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AutoUpdate() As AutoUpdateDataTable
        Get
            Return Me.tableAutoUpdate
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BIOS() As BIOSDataTable
        Get
            Return Me.tableBIOS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Components() As ComponentsDataTable
        Get
            Return Me.tableComponents
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CPU() As CPUDataTable
        Get
            Return Me.tableCPU
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Devices() As DevicesDataTable
        Get
            Return Me.tableDevices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Disks() As DisksDataTable
        Get
            Return Me.tableDisks
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Drives() As DrivesDataTable
        Get
            Return Me.tableDrives
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EventLogs() As EventLogsDataTable
        Get
            Return Me.tableEventLogs
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FileInfo() As FileInfoDataTable
        Get
            Return Me.tableFileInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Memory() As MemoryDataTable
        Get
            Return Me.tableMemory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Modem() As ModemDataTable
        Get
            Return Me.tableModem
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Monitor() As MonitorDataTable
        Get
            Return Me.tableMonitor
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Motherboard() As MotherboardDataTable
        Get
            Return Me.tableMotherboard
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Mouse() As MouseDataTable
        Get
            Return Me.tableMouse
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property NetAdapter() As NetAdapterDataTable
        Get
            Return Me.tableNetAdapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property NetConfig() As NetConfigDataTable
        Get
            Return Me.tableNetConfig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property OS() As OSDataTable
        Get
            Return Me.tableOS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PC() As PCDataTable
        Get
            Return Me.tablePC
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Permissions() As PermissionsDataTable
        Get
            Return Me.tablePermissions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Ports() As PortsDataTable
        Get
            Return Me.tablePorts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Printers() As PrintersDataTable
        Get
            Return Me.tablePrinters
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Processes() As ProcessesDataTable
        Get
            Return Me.tableProcesses
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property QFE() As QFEDataTable
        Get
            Return Me.tableQFE
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Registry() As RegistryDataTable
        Get
            Return Me.tableRegistry
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Services() As ServicesDataTable
        Get
            Return Me.tableServices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Shares() As SharesDataTable
        Get
            Return Me.tableShares
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Software() As SoftwareDataTable
        Get
            Return Me.tableSoftware
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SOS() As SOSDataTable
        Get
            Return Me.tableSOS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SystemInfo() As SystemInfoDataTable
        Get
            Return Me.tableSystemInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tasks() As TasksDataTable
        Get
            Return Me.tableTasks
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property UserLogin() As UserLoginDataTable
        Get
            Return Me.tableUserLogin
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Video() As VideoDataTable
        Get
            Return Me.tableVideo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Virus() As VirusDataTable
        Get
            Return Me.tableVirus
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SystemDrivers() As SystemDriversDataTable
        Get
            Return Me.tableSystemDrivers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Profiles() As ProfilesDataTable
        Get
            Return Me.tableProfiles
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Startup() As StartupDataTable
        Get
            Return Me.tableStartup
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Email() As EmailDataTable
        Get
            Return Me.tableEmail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Mapped() As MappedDataTable
        Get
            Return Me.tableMapped
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Desktop() As DesktopDataTable
        Get
            Return Me.tableDesktop
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Internet() As InternetDataTable
        Get
            Return Me.tableInternet
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EventLogSettings() As EventLogSettingsDataTable
        Get
            Return Me.tableEventLogSettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.BrowsableAttribute(True)> _
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

End Class
