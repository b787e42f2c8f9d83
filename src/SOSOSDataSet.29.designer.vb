Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PortsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePorts As PortsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePorts = CType(Me.Table,PortsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Ports() As String
            Get
                Return CType(Me(Me.tablePorts.ID_PortsColumn),String)
            End Get
            Set
                Me(Me.tablePorts.ID_PortsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_Serial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_SerialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_Serial' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_SerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_Parallel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_ParallelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_Parallel' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_ParallelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_IR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_IRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_IR' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_IRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_PCMCIA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_PCMCIAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_PCMCIA' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_PCMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_USB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_USBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_USB' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_USBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_Firewire() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_FirewireColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_Firewire' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_FirewireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ports_Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablePorts.Ports_MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ports_Message' in table 'Ports' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePorts.Ports_MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ports_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Ports_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_SerialNull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_SerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_SerialNull()
            Me(Me.tablePorts.Ports_SerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_ParallelNull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_ParallelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_ParallelNull()
            Me(Me.tablePorts.Ports_ParallelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_IRNull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_IRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_IRNull()
            Me(Me.tablePorts.Ports_IRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_PCMCIANull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_PCMCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_PCMCIANull()
            Me(Me.tablePorts.Ports_PCMCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_USBNull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_USBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_USBNull()
            Me(Me.tablePorts.Ports_USBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_FirewireNull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_FirewireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_FirewireNull()
            Me(Me.tablePorts.Ports_FirewireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorts_MessageNull() As Boolean
            Return Me.IsNull(Me.tablePorts.Ports_MessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorts_MessageNull()
            Me(Me.tablePorts.Ports_MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrintersRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrinters As PrintersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrinters = CType(Me.Table,PrintersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Printer() As String
            Get
                Return CType(Me(Me.tablePrinters.ID_PrinterColumn),String)
            End Get
            Set
                Me(Me.tablePrinters.ID_PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printer_ID() As Integer
            Get
                Return CType(Me(Me.tablePrinters.Printer_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePrinters.Printer_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printer() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinters.PrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer' in table 'Printers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinters.PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printer_Port() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinters.Printer_PortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer_Port' in table 'Printers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinters.Printer_PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printer_SharedAs() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinters.Printer_SharedAsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer_SharedAs' in table 'Printers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinters.Printer_SharedAsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Printers_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Printers_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinters.PrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrinterNull()
            Me(Me.tablePrinters.PrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrinter_PortNull() As Boolean
            Return Me.IsNull(Me.tablePrinters.Printer_PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrinter_PortNull()
            Me(Me.tablePrinters.Printer_PortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrinter_SharedAsNull() As Boolean
            Return Me.IsNull(Me.tablePrinters.Printer_SharedAsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrinter_SharedAsNull()
            Me(Me.tablePrinters.Printer_SharedAsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProcessesRow
        Inherits Global.System.Data.DataRow
        
        Private tableProcesses As ProcessesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProcesses = CType(Me.Table,ProcessesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Process() As String
            Get
                Return CType(Me(Me.tableProcesses.ID_ProcessColumn),String)
            End Get
            Set
                Me(Me.tableProcesses.ID_ProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcessID() As Integer
            Get
                Return CType(Me(Me.tableProcesses.ProcessIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProcesses.ProcessIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Process() As String
            Get
                Try 
                    Return CType(Me(Me.tableProcesses.ProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Process' in table 'Processes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProcesses.ProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Process_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableProcesses.Process_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Process_Path' in table 'Processes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProcesses.Process_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Process_Owner() As String
            Get
                Try 
                    Return CType(Me(Me.tableProcesses.Process_OwnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Process_Owner' in table 'Processes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProcesses.Process_OwnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Process_Memory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProcesses.Process_MemoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Process_Memory' in table 'Processes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProcesses.Process_MemoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Processes_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Processes_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessNull() As Boolean
            Return Me.IsNull(Me.tableProcesses.ProcessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessNull()
            Me(Me.tableProcesses.ProcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcess_PathNull() As Boolean
            Return Me.IsNull(Me.tableProcesses.Process_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcess_PathNull()
            Me(Me.tableProcesses.Process_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcess_OwnerNull() As Boolean
            Return Me.IsNull(Me.tableProcesses.Process_OwnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcess_OwnerNull()
            Me(Me.tableProcesses.Process_OwnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcess_MemoryNull() As Boolean
            Return Me.IsNull(Me.tableProcesses.Process_MemoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcess_MemoryNull()
            Me(Me.tableProcesses.Process_MemoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QFERow
        Inherits Global.System.Data.DataRow
        
        Private tableQFE As QFEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQFE = CType(Me.Table,QFEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_QFE() As String
            Get
                Return CType(Me(Me.tableQFE.ID_QFEColumn),String)
            End Get
            Set
                Me(Me.tableQFE.ID_QFEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QFE() As String
            Get
                Return CType(Me(Me.tableQFE.QFEColumn),String)
            End Get
            Set
                Me(Me.tableQFE.QFEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QFE_Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableQFE.QFE_CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QFE_Category' in table 'QFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFE.QFE_CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QFE_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableQFE.QFE_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QFE_Description' in table 'QFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFE.QFE_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QFE_InstallDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQFE.QFE_InstallDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QFE_InstallDate' in table 'QFE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQFE.QFE_InstallDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("QFE_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("QFE_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQFE_CategoryNull() As Boolean
            Return Me.IsNull(Me.tableQFE.QFE_CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQFE_CategoryNull()
            Me(Me.tableQFE.QFE_CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQFE_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableQFE.QFE_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQFE_DescriptionNull()
            Me(Me.tableQFE.QFE_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQFE_InstallDateNull() As Boolean
            Return Me.IsNull(Me.tableQFE.QFE_InstallDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQFE_InstallDateNull()
            Me(Me.tableQFE.QFE_InstallDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RegistryRow
        Inherits Global.System.Data.DataRow
        
        Private tableRegistry As RegistryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegistry = CType(Me.Table,RegistryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Registry() As String
            Get
                Return CType(Me(Me.tableRegistry.ID_RegistryColumn),String)
            End Get
            Set
                Me(Me.tableRegistry.ID_RegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registry_Key() As String
            Get
                Return CType(Me(Me.tableRegistry.Registry_KeyColumn),String)
            End Get
            Set
                Me(Me.tableRegistry.Registry_KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registry_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegistry.Registry_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registry_Value' in table 'Registry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegistry.Registry_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Registry_SOS")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Registry_SOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistry_ValueNull() As Boolean
            Return Me.IsNull(Me.tableRegistry.Registry_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistry_ValueNull()
            Me(Me.tableRegistry.Registry_ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ServicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableServices As ServicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServices = CType(Me.Table,ServicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Service() As String
            Get
                Return CType(Me(Me.tableServices.ID_ServiceColumn),String)
            End Get
            Set
                Me(Me.tableServices.ID_ServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Service() As String
            Get
                Return CType(Me(Me.tableServices.ServiceColumn),String)
            End Get
            Set
                Me(Me.tableServices.ServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Service_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableServices.Service_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Service_Status' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServices.Service_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Service_StartType() As String
            Get
                Try 
                    Return CType(Me(Me.tableServices.Service_StartTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Service_StartType' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServices.Service_StartTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Service_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableServices.Service_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Service_Path' in table 'Services' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServices.Service_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Services_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Services_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsService_StatusNull() As Boolean
            Return Me.IsNull(Me.tableServices.Service_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetService_StatusNull()
            Me(Me.tableServices.Service_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsService_StartTypeNull() As Boolean
            Return Me.IsNull(Me.tableServices.Service_StartTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetService_StartTypeNull()
            Me(Me.tableServices.Service_StartTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
