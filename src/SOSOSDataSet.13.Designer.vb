Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NetConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_NetConfig = New Global.System.Data.DataColumn("ID_NetConfig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_NetConfig)
            Me.columnNetConfig_ID = New Global.System.Data.DataColumn("NetConfig_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_ID)
            Me.columnNetConfig = New Global.System.Data.DataColumn("NetConfig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig)
            Me.columnNetConfig_DHCP = New Global.System.Data.DataColumn("NetConfig_DHCP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_DHCP)
            Me.columnNetConfig_IP = New Global.System.Data.DataColumn("NetConfig_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_IP)
            Me.columnNetConfig_Subnet = New Global.System.Data.DataColumn("NetConfig_Subnet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_Subnet)
            Me.columnNetConfig_Router = New Global.System.Data.DataColumn("NetConfig_Router", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_Router)
            Me.columnNetConfig_DNSName = New Global.System.Data.DataColumn("NetConfig_DNSName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_DNSName)
            Me.columnNetConfig_DNSDomain = New Global.System.Data.DataColumn("NetConfig_DNSDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_DNSDomain)
            Me.columnNetConfig_DNS1 = New Global.System.Data.DataColumn("NetConfig_DNS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_DNS1)
            Me.columnNetConfig_DNS2 = New Global.System.Data.DataColumn("NetConfig_DNS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_DNS2)
            Me.columnNetConfig_WINS1 = New Global.System.Data.DataColumn("NetConfig_WINS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_WINS1)
            Me.columnNetConfig_WINS2 = New Global.System.Data.DataColumn("NetConfig_WINS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetConfig_WINS2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_NetConfig, Me.columnNetConfig_ID}, true))
            Me.columnID_NetConfig.AllowDBNull = false
            Me.columnID_NetConfig.MaxLength = 50
            Me.columnNetConfig_ID.AllowDBNull = false
            Me.columnNetConfig.MaxLength = 100
            Me.columnNetConfig_DHCP.AllowDBNull = false
            Me.columnNetConfig_IP.MaxLength = 50
            Me.columnNetConfig_Subnet.MaxLength = 50
            Me.columnNetConfig_Router.MaxLength = 50
            Me.columnNetConfig_DNSName.MaxLength = 50
            Me.columnNetConfig_DNSDomain.MaxLength = 50
            Me.columnNetConfig_DNS1.MaxLength = 50
            Me.columnNetConfig_DNS2.MaxLength = 50
            Me.columnNetConfig_WINS1.MaxLength = 50
            Me.columnNetConfig_WINS2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNetConfigRow() As NetConfigRow
            Return CType(Me.NewRow,NetConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NetConfigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NetConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NetConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent NetConfigRowChanged(Me, New NetConfigRowChangeEvent(CType(e.Row,NetConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NetConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent NetConfigRowChanging(Me, New NetConfigRowChangeEvent(CType(e.Row,NetConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NetConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent NetConfigRowDeleted(Me, New NetConfigRowChangeEvent(CType(e.Row,NetConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NetConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent NetConfigRowDeleting(Me, New NetConfigRowChangeEvent(CType(e.Row,NetConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNetConfigRow(ByVal row As NetConfigRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SOSOSDataSet = New SOSOSDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NetConfigDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_OS As Global.System.Data.DataColumn
        
        Private columnOS As Global.System.Data.DataColumn
        
        Private columnOS_Version As Global.System.Data.DataColumn
        
        Private columnOS_InstallDate As Global.System.Data.DataColumn
        
        Private columnOS_RegUser As Global.System.Data.DataColumn
        
        Private columnOS_Organization As Global.System.Data.DataColumn
        
        Private columnOS_SerialNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_OSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_OS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OS_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OS_InstallDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_InstallDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OS_RegUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_RegUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OS_OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_Organization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OS_SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_SerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OSRow
            Get
                Return CType(Me.Rows(index),OSRow)
            End Get
        End Property
        
        Public Event OSRowChanging As OSRowChangeEventHandler
        
        Public Event OSRowChanged As OSRowChangeEventHandler
        
        Public Event OSRowDeleting As OSRowChangeEventHandler
        
        Public Event OSRowDeleted As OSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOSRow(ByVal row As OSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOSRow(ByVal parentSOSRowByOS_FK00 As SOSRow, ByVal OS As String, ByVal OS_Version As String, ByVal OS_InstallDate As Date, ByVal OS_RegUser As String, ByVal OS_Organization As String, ByVal OS_SerialNumber As String) As OSRow
            Dim rowOSRow As OSRow = CType(Me.NewRow,OSRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByOS_FK00(0), OS, OS_Version, OS_InstallDate, OS_RegUser, OS_Organization, OS_SerialNumber}
            rowOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOSRow)
            Return rowOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_OS(ByVal ID_OS As String) As OSRow
            Return CType(Me.Rows.Find(New Object() {ID_OS}),OSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OSDataTable = CType(MyBase.Clone,OSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_OS = MyBase.Columns("ID_OS")
            Me.columnOS = MyBase.Columns("OS")
            Me.columnOS_Version = MyBase.Columns("OS_Version")
            Me.columnOS_InstallDate = MyBase.Columns("OS_InstallDate")
            Me.columnOS_RegUser = MyBase.Columns("OS_RegUser")
            Me.columnOS_Organization = MyBase.Columns("OS_Organization")
            Me.columnOS_SerialNumber = MyBase.Columns("OS_SerialNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_OS = New Global.System.Data.DataColumn("ID_OS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_OS)
            Me.columnOS = New Global.System.Data.DataColumn("OS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS)
            Me.columnOS_Version = New Global.System.Data.DataColumn("OS_Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS_Version)
            Me.columnOS_InstallDate = New Global.System.Data.DataColumn("OS_InstallDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS_InstallDate)
            Me.columnOS_RegUser = New Global.System.Data.DataColumn("OS_RegUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS_RegUser)
            Me.columnOS_Organization = New Global.System.Data.DataColumn("OS_Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS_Organization)
            Me.columnOS_SerialNumber = New Global.System.Data.DataColumn("OS_SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS_SerialNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_OS}, true))
            Me.columnID_OS.AllowDBNull = false
            Me.columnID_OS.Unique = true
            Me.columnID_OS.MaxLength = 50
            Me.columnOS.MaxLength = 100
            Me.columnOS_Version.MaxLength = 50
            Me.columnOS_RegUser.MaxLength = 50
            Me.columnOS_Organization.MaxLength = 50
            Me.columnOS_SerialNumber.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOSRow() As OSRow
            Return CType(Me.NewRow,OSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OSRowChangedEvent) Is Nothing) Then
                RaiseEvent OSRowChanged(Me, New OSRowChangeEvent(CType(e.Row,OSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OSRowChangingEvent) Is Nothing) Then
                RaiseEvent OSRowChanging(Me, New OSRowChangeEvent(CType(e.Row,OSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OSRowDeletedEvent) Is Nothing) Then
                RaiseEvent OSRowDeleted(Me, New OSRowChangeEvent(CType(e.Row,OSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OSRowDeletingEvent) Is Nothing) Then
                RaiseEvent OSRowDeleting(Me, New OSRowChangeEvent(CType(e.Row,OSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOSRow(ByVal row As OSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SOSOSDataSet = New SOSOSDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_PC As Global.System.Data.DataColumn
        
        Private columnPC As Global.System.Data.DataColumn
        
        Private columnPC_Comment As Global.System.Data.DataColumn
        
        Private columnPC_ChassisType As Global.System.Data.DataColumn
        
        Private columnPC_DomainName As Global.System.Data.DataColumn
        
        Private columnPC_DomainNameNB As Global.System.Data.DataColumn
        
        Private columnPC_ADPath As Global.System.Data.DataColumn
        
        Private columnPC_SID As Global.System.Data.DataColumn
        
        Private columnPC_DomainRole As Global.System.Data.DataColumn
        
        Private columnPC_NumUsers As Global.System.Data.DataColumn
        
        Private columnPC_Timezone As Global.System.Data.DataColumn
        
        Private columnPC_DSTEnabled As Global.System.Data.DataColumn
        
        Private columnPC_LastBoot As Global.System.Data.DataColumn
        
        Private columnPC_LastLogin As Global.System.Data.DataColumn
        
        Private columnPC_NetServices As Global.System.Data.DataColumn
        
        Private columnPC_HAL As Global.System.Data.DataColumn
        
        Private columnPC_JoinedDomain As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_ChassisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_ChassisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_DomainNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_DomainName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_DomainNameNBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_DomainNameNB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_ADPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_ADPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_SIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_SID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_DomainRoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_DomainRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_NumUsersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_NumUsers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_TimezoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Timezone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_DSTEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_DSTEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_LastBootColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_LastBoot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_LastLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_LastLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_NetServicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_NetServices
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_HALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_HAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_JoinedDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_JoinedDomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PCRow
            Get
                Return CType(Me.Rows(index),PCRow)
            End Get
        End Property
        
        Public Event PCRowChanging As PCRowChangeEventHandler
        
        Public Event PCRowChanged As PCRowChangeEventHandler
        
        Public Event PCRowDeleting As PCRowChangeEventHandler
        
        Public Event PCRowDeleted As PCRowChangeEventHandler
        
    End Class
    
End Class
