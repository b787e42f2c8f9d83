Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BIOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableBIOS As BIOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIOS_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BIOS_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIOSNull() As Boolean
            Return Me.IsNull(Me.tableBIOS.BIOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIOSNull()
            Me(Me.tableBIOS.BIOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIOS_VersionNull() As Boolean
            Return Me.IsNull(Me.tableBIOS.BIOS_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIOS_VersionNull()
            Me(Me.tableBIOS.BIOS_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIOS_DateNull() As Boolean
            Return Me.IsNull(Me.tableBIOS.BIOS_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIOS_DateNull()
            Me(Me.tableBIOS.BIOS_DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComponentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableComponents As ComponentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComponents = CType(Me.Table,ComponentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Component() As String
            Get
                Return CType(Me(Me.tableComponents.ID_ComponentColumn),String)
            End Get
            Set
                Me(Me.tableComponents.ID_ComponentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Component_ID() As Integer
            Get
                Return CType(Me(Me.tableComponents.Component_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableComponents.Component_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Component() As String
            Get
                Try 
                    Return CType(Me(Me.tableComponents.ComponentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Component' in table 'Components' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComponents.ComponentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Component_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableComponents.Component_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Component_Name' in table 'Components' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComponents.Component_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Component_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableComponents.Component_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Component_Version' in table 'Components' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComponents.Component_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Components_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Components_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComponentNull() As Boolean
            Return Me.IsNull(Me.tableComponents.ComponentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComponentNull()
            Me(Me.tableComponents.ComponentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComponent_NameNull() As Boolean
            Return Me.IsNull(Me.tableComponents.Component_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComponent_NameNull()
            Me(Me.tableComponents.Component_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComponent_VersionNull() As Boolean
            Return Me.IsNull(Me.tableComponents.Component_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComponent_VersionNull()
            Me(Me.tableComponents.Component_VersionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CPURow
        Inherits Global.System.Data.DataRow
        
        Private tableCPU As CPUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCPU = CType(Me.Table,CPUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_CPU() As String
            Get
                Return CType(Me(Me.tableCPU.ID_CPUColumn),String)
            End Get
            Set
                Me(Me.tableCPU.ID_CPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPU.CPUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU' in table 'CPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPU.CPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPU.CPU_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Name' in table 'CPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPU.CPU_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Socket() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPU.CPU_SocketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Socket' in table 'CPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPU.CPU_SocketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Speed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCPU.CPU_SpeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Speed' in table 'CPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPU.CPU_SpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_ExtSpeed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCPU.CPU_ExtSpeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_ExtSpeed' in table 'CPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPU.CPU_ExtSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCPU.CPU_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Count' in table 'CPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPU.CPU_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CPU_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CPU_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPUNull() As Boolean
            Return Me.IsNull(Me.tableCPU.CPUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPUNull()
            Me(Me.tableCPU.CPUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_NameNull() As Boolean
            Return Me.IsNull(Me.tableCPU.CPU_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_NameNull()
            Me(Me.tableCPU.CPU_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_SocketNull() As Boolean
            Return Me.IsNull(Me.tableCPU.CPU_SocketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_SocketNull()
            Me(Me.tableCPU.CPU_SocketColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_SpeedNull() As Boolean
            Return Me.IsNull(Me.tableCPU.CPU_SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_SpeedNull()
            Me(Me.tableCPU.CPU_SpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_ExtSpeedNull() As Boolean
            Return Me.IsNull(Me.tableCPU.CPU_ExtSpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_ExtSpeedNull()
            Me(Me.tableCPU.CPU_ExtSpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPU_CountNull() As Boolean
            Return Me.IsNull(Me.tableCPU.CPU_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPU_CountNull()
            Me(Me.tableCPU.CPU_CountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DevicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDevices As DevicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDevices = CType(Me.Table,DevicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Device() As String
            Get
                Return CType(Me(Me.tableDevices.ID_DeviceColumn),String)
            End Get
            Set
                Me(Me.tableDevices.ID_DeviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Device_ID() As Integer
            Get
                Return CType(Me(Me.tableDevices.Device_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDevices.Device_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Device_Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableDevices.Device_CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Device_Category' in table 'Devices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevices.Device_CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Device() As String
            Get
                Try 
                    Return CType(Me(Me.tableDevices.DeviceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Device' in table 'Devices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevices.DeviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Device_Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableDevices.Device_DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Device_Driver' in table 'Devices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDevices.Device_DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Devices_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Devices_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDevice_CategoryNull() As Boolean
            Return Me.IsNull(Me.tableDevices.Device_CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDevice_CategoryNull()
            Me(Me.tableDevices.Device_CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeviceNull() As Boolean
            Return Me.IsNull(Me.tableDevices.DeviceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeviceNull()
            Me(Me.tableDevices.DeviceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDevice_DriverNull() As Boolean
            Return Me.IsNull(Me.tableDevices.Device_DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDevice_DriverNull()
            Me(Me.tableDevices.Device_DriverColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DisksRow
        Inherits Global.System.Data.DataRow
        
        Private tableDisks As DisksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDisks = CType(Me.Table,DisksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Disk() As String
            Get
                Return CType(Me(Me.tableDisks.ID_DiskColumn),String)
            End Get
            Set
                Me(Me.tableDisks.ID_DiskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_ID() As Integer
            Get
                Return CType(Me(Me.tableDisks.Disk_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDisks.Disk_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisks.Disk_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_Desc' in table 'Disks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisks.Disk_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_Interface() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisks.Disk_InterfaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_Interface' in table 'Disks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisks.Disk_InterfaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_Partitions() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDisks.Disk_PartitionsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_Partitions' in table 'Disks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisks.Disk_PartitionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisks.Disk_SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_SerialNumber' in table 'Disks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisks.Disk_SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Disks_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Disks_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_DescNull() As Boolean
            Return Me.IsNull(Me.tableDisks.Disk_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_DescNull()
            Me(Me.tableDisks.Disk_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_InterfaceNull() As Boolean
            Return Me.IsNull(Me.tableDisks.Disk_InterfaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_InterfaceNull()
            Me(Me.tableDisks.Disk_InterfaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_PartitionsNull() As Boolean
            Return Me.IsNull(Me.tableDisks.Disk_PartitionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_PartitionsNull()
            Me(Me.tableDisks.Disk_PartitionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisk_SerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableDisks.Disk_SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisk_SerialNumberNull()
            Me(Me.tableDisks.Disk_SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DrivesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDrives As DrivesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDrives = CType(Me.Table,DrivesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drive() As String
            Get
                Return CType(Me(Me.tableDrives.ID_DriveColumn),String)
            End Get
            Set
                Me(Me.tableDrives.ID_DriveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive() As String
            Get
                Return CType(Me(Me.tableDrives.DriveColumn),String)
            End Get
            Set
                Me(Me.tableDrives.DriveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_Size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDrives.Drive_SizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive_Size' in table 'Drives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrives.Drive_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_FreeSpace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDrives.Drive_FreeSpaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive_FreeSpace' in table 'Drives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrives.Drive_FreeSpaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrives.Drive_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive_Type' in table 'Drives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrives.Drive_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_FileSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrives.Drive_FileSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive_FileSystem' in table 'Drives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrives.Drive_FileSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_MediaType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrives.Drive_MediaTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive_MediaType' in table 'Drives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrives.Drive_MediaTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drive_VolumeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrives.Drive_VolumeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drive_VolumeName' in table 'Drives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrives.Drive_VolumeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Drives_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Drives_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_SizeNull() As Boolean
            Return Me.IsNull(Me.tableDrives.Drive_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_SizeNull()
            Me(Me.tableDrives.Drive_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_FreeSpaceNull() As Boolean
            Return Me.IsNull(Me.tableDrives.Drive_FreeSpaceColumn)
        End Function
        
    End Class
    
End Class
