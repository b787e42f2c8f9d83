Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonitorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitorNull()
            Me(Me.tableMonitor.MonitorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitor_SizeNull() As Boolean
            Return Me.IsNull(Me.tableMonitor.Monitor_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitor_SizeNull()
            Me(Me.tableMonitor.Monitor_SizeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MotherboardRow
        Inherits Global.System.Data.DataRow
        
        Private tableMotherboard As MotherboardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMotherboard = CType(Me.Table,MotherboardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Motherboard() As String
            Get
                Return CType(Me(Me.tableMotherboard.ID_MotherboardColumn),String)
            End Get
            Set
                Me(Me.tableMotherboard.ID_MotherboardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motherboard() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotherboard.MotherboardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motherboard' in table 'Motherboard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotherboard.MotherboardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motherboard_Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotherboard.Motherboard_ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motherboard_Model' in table 'Motherboard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotherboard.Motherboard_ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motherboard_SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotherboard.Motherboard_SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motherboard_SerialNumber' in table 'Motherboard' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotherboard.Motherboard_SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Motherboard_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotherboard.Motherboard_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motherboard_Version' in table 'Motherboard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotherboard.Motherboard_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Motherboard_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Motherboard_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherboardNull() As Boolean
            Return Me.IsNull(Me.tableMotherboard.MotherboardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherboardNull()
            Me(Me.tableMotherboard.MotherboardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherboard_ModelNull() As Boolean
            Return Me.IsNull(Me.tableMotherboard.Motherboard_ModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherboard_ModelNull()
            Me(Me.tableMotherboard.Motherboard_ModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherboard_SerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableMotherboard.Motherboard_SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherboard_SerialNumberNull()
            Me(Me.tableMotherboard.Motherboard_SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherboard_VersionNull() As Boolean
            Return Me.IsNull(Me.tableMotherboard.Motherboard_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherboard_VersionNull()
            Me(Me.tableMotherboard.Motherboard_VersionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MouseRow
        Inherits Global.System.Data.DataRow
        
        Private tableMouse As MouseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMouse = CType(Me.Table,MouseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Mouse() As String
            Get
                Return CType(Me(Me.tableMouse.ID_MouseColumn),String)
            End Get
            Set
                Me(Me.tableMouse.ID_MouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mouse_ID() As Integer
            Get
                Return CType(Me(Me.tableMouse.Mouse_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMouse.Mouse_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mouse() As String
            Get
                Try 
                    Return CType(Me(Me.tableMouse.MouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mouse' in table 'Mouse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMouse.MouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mouse_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMouse.Mouse_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mouse_Type' in table 'Mouse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMouse.Mouse_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mouse_Buttons() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMouse.Mouse_ButtonsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mouse_Buttons' in table 'Mouse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMouse.Mouse_ButtonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mouse_Port() As String
            Get
                Try 
                    Return CType(Me(Me.tableMouse.Mouse_PortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mouse_Port' in table 'Mouse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMouse.Mouse_PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Mouse_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Mouse_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouseNull() As Boolean
            Return Me.IsNull(Me.tableMouse.MouseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouseNull()
            Me(Me.tableMouse.MouseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouse_TypeNull() As Boolean
            Return Me.IsNull(Me.tableMouse.Mouse_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouse_TypeNull()
            Me(Me.tableMouse.Mouse_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouse_ButtonsNull() As Boolean
            Return Me.IsNull(Me.tableMouse.Mouse_ButtonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouse_ButtonsNull()
            Me(Me.tableMouse.Mouse_ButtonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouse_PortNull() As Boolean
            Return Me.IsNull(Me.tableMouse.Mouse_PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouse_PortNull()
            Me(Me.tableMouse.Mouse_PortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NetAdapterRow
        Inherits Global.System.Data.DataRow
        
        Private tableNetAdapter As NetAdapterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNetAdapter = CType(Me.Table,NetAdapterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_NetAdapter() As String
            Get
                Return CType(Me(Me.tableNetAdapter.ID_NetAdapterColumn),String)
            End Get
            Set
                Me(Me.tableNetAdapter.ID_NetAdapterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetAdapter_ID() As Integer
            Get
                Return CType(Me(Me.tableNetAdapter.NetAdapter_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNetAdapter.NetAdapter_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetAdapter() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetAdapter.NetAdapterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAdapter' in table 'NetAdapter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetAdapter.NetAdapterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetAdapter_Manufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetAdapter.NetAdapter_ManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAdapter_Manufacturer' in table 'NetAdapter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetAdapter.NetAdapter_ManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetAdapter_MAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetAdapter.NetAdapter_MACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAdapter_MAC' in table 'NetAdapter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetAdapter.NetAdapter_MACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NetAdapter_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NetAdapter_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetAdapterNull() As Boolean
            Return Me.IsNull(Me.tableNetAdapter.NetAdapterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetAdapterNull()
            Me(Me.tableNetAdapter.NetAdapterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetAdapter_ManufacturerNull() As Boolean
            Return Me.IsNull(Me.tableNetAdapter.NetAdapter_ManufacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetAdapter_ManufacturerNull()
            Me(Me.tableNetAdapter.NetAdapter_ManufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetAdapter_MACNull() As Boolean
            Return Me.IsNull(Me.tableNetAdapter.NetAdapter_MACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetAdapter_MACNull()
            Me(Me.tableNetAdapter.NetAdapter_MACColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NetConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tableNetConfig As NetConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNetConfig = CType(Me.Table,NetConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_NetConfig() As String
            Get
                Return CType(Me(Me.tableNetConfig.ID_NetConfigColumn),String)
            End Get
            Set
                Me(Me.tableNetConfig.ID_NetConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_ID() As Integer
            Get
                Return CType(Me(Me.tableNetConfig.NetConfig_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_DHCP() As Boolean
            Get
                Return CType(Me(Me.tableNetConfig.NetConfig_DHCPColumn),Boolean)
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_DHCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_IP' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_Subnet() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_SubnetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_Subnet' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_SubnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_Router() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_RouterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_Router' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_RouterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_DNSName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_DNSNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_DNSName' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_DNSNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_DNSDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_DNSDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_DNSDomain' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_DNSDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_DNS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_DNS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_DNS1' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_DNS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_DNS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_DNS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_DNS2' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_DNS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_WINS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_WINS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_WINS1' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_WINS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetConfig_WINS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetConfig.NetConfig_WINS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetConfig_WINS2' in table 'NetConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetConfig.NetConfig_WINS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NetConfig_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NetConfig_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfigNull() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfigNull()
            Me(Me.tableNetConfig.NetConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_IPNull() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_IPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_IPNull()
            Me(Me.tableNetConfig.NetConfig_IPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_SubnetNull() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_SubnetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_SubnetNull()
            Me(Me.tableNetConfig.NetConfig_SubnetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_RouterNull() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_RouterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_RouterNull()
            Me(Me.tableNetConfig.NetConfig_RouterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_DNSNameNull() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_DNSNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_DNSNameNull()
            Me(Me.tableNetConfig.NetConfig_DNSNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_DNSDomainNull() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_DNSDomainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_DNSDomainNull()
            Me(Me.tableNetConfig.NetConfig_DNSDomainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_DNS1Null() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_DNS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_DNS1Null()
            Me(Me.tableNetConfig.NetConfig_DNS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_DNS2Null() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_DNS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_DNS2Null()
            Me(Me.tableNetConfig.NetConfig_DNS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_WINS1Null() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_WINS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_WINS1Null()
            Me(Me.tableNetConfig.NetConfig_WINS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetConfig_WINS2Null() As Boolean
            Return Me.IsNull(Me.tableNetConfig.NetConfig_WINS2Column)
        End Function
        
    End Class
    
End Class
