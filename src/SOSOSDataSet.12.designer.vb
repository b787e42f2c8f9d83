Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MouseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MouseRowDeletingEvent) Is Nothing) Then
                RaiseEvent MouseRowDeleting(Me, New MouseRowChangeEvent(CType(e.Row,MouseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMouseRow(ByVal row As MouseRow)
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
            attribute2.FixedValue = "MouseDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class NetAdapterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_NetAdapter As Global.System.Data.DataColumn
        
        Private columnNetAdapter_ID As Global.System.Data.DataColumn
        
        Private columnNetAdapter As Global.System.Data.DataColumn
        
        Private columnNetAdapter_Manufacturer As Global.System.Data.DataColumn
        
        Private columnNetAdapter_MAC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NetAdapter"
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
        Public ReadOnly Property ID_NetAdapterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_NetAdapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetAdapter_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAdapter_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetAdapterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAdapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetAdapter_ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAdapter_Manufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetAdapter_MACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetAdapter_MAC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NetAdapterRow
            Get
                Return CType(Me.Rows(index),NetAdapterRow)
            End Get
        End Property
        
        Public Event NetAdapterRowChanging As NetAdapterRowChangeEventHandler
        
        Public Event NetAdapterRowChanged As NetAdapterRowChangeEventHandler
        
        Public Event NetAdapterRowDeleting As NetAdapterRowChangeEventHandler
        
        Public Event NetAdapterRowDeleted As NetAdapterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNetAdapterRow(ByVal row As NetAdapterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNetAdapterRow(ByVal parentSOSRowByNetAdapter_FK00 As SOSRow, ByVal NetAdapter_ID As Integer, ByVal NetAdapter As String, ByVal NetAdapter_Manufacturer As String, ByVal NetAdapter_MAC As String) As NetAdapterRow
            Dim rowNetAdapterRow As NetAdapterRow = CType(Me.NewRow,NetAdapterRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByNetAdapter_FK00(0), NetAdapter_ID, NetAdapter, NetAdapter_Manufacturer, NetAdapter_MAC}
            rowNetAdapterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNetAdapterRow)
            Return rowNetAdapterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_NetAdapterNetAdapter_ID(ByVal ID_NetAdapter As String, ByVal NetAdapter_ID As Integer) As NetAdapterRow
            Return CType(Me.Rows.Find(New Object() {ID_NetAdapter, NetAdapter_ID}),NetAdapterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NetAdapterDataTable = CType(MyBase.Clone,NetAdapterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NetAdapterDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_NetAdapter = MyBase.Columns("ID_NetAdapter")
            Me.columnNetAdapter_ID = MyBase.Columns("NetAdapter_ID")
            Me.columnNetAdapter = MyBase.Columns("NetAdapter")
            Me.columnNetAdapter_Manufacturer = MyBase.Columns("NetAdapter_Manufacturer")
            Me.columnNetAdapter_MAC = MyBase.Columns("NetAdapter_MAC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_NetAdapter = New Global.System.Data.DataColumn("ID_NetAdapter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_NetAdapter)
            Me.columnNetAdapter_ID = New Global.System.Data.DataColumn("NetAdapter_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAdapter_ID)
            Me.columnNetAdapter = New Global.System.Data.DataColumn("NetAdapter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAdapter)
            Me.columnNetAdapter_Manufacturer = New Global.System.Data.DataColumn("NetAdapter_Manufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAdapter_Manufacturer)
            Me.columnNetAdapter_MAC = New Global.System.Data.DataColumn("NetAdapter_MAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAdapter_MAC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_NetAdapter, Me.columnNetAdapter_ID}, true))
            Me.columnID_NetAdapter.AllowDBNull = false
            Me.columnID_NetAdapter.MaxLength = 50
            Me.columnNetAdapter_ID.AllowDBNull = false
            Me.columnNetAdapter.MaxLength = 100
            Me.columnNetAdapter_Manufacturer.MaxLength = 100
            Me.columnNetAdapter_MAC.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNetAdapterRow() As NetAdapterRow
            Return CType(Me.NewRow,NetAdapterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NetAdapterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NetAdapterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NetAdapterRowChangedEvent) Is Nothing) Then
                RaiseEvent NetAdapterRowChanged(Me, New NetAdapterRowChangeEvent(CType(e.Row,NetAdapterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NetAdapterRowChangingEvent) Is Nothing) Then
                RaiseEvent NetAdapterRowChanging(Me, New NetAdapterRowChangeEvent(CType(e.Row,NetAdapterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NetAdapterRowDeletedEvent) Is Nothing) Then
                RaiseEvent NetAdapterRowDeleted(Me, New NetAdapterRowChangeEvent(CType(e.Row,NetAdapterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NetAdapterRowDeletingEvent) Is Nothing) Then
                RaiseEvent NetAdapterRowDeleting(Me, New NetAdapterRowChangeEvent(CType(e.Row,NetAdapterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNetAdapterRow(ByVal row As NetAdapterRow)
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
            attribute2.FixedValue = "NetAdapterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NetConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_NetConfig As Global.System.Data.DataColumn
        
        Private columnNetConfig_ID As Global.System.Data.DataColumn
        
        Private columnNetConfig As Global.System.Data.DataColumn
        
        Private columnNetConfig_DHCP As Global.System.Data.DataColumn
        
        Private columnNetConfig_IP As Global.System.Data.DataColumn
        
        Private columnNetConfig_Subnet As Global.System.Data.DataColumn
        
        Private columnNetConfig_Router As Global.System.Data.DataColumn
        
        Private columnNetConfig_DNSName As Global.System.Data.DataColumn
        
        Private columnNetConfig_DNSDomain As Global.System.Data.DataColumn
        
        Private columnNetConfig_DNS1 As Global.System.Data.DataColumn
        
        Private columnNetConfig_DNS2 As Global.System.Data.DataColumn
        
        Private columnNetConfig_WINS1 As Global.System.Data.DataColumn
        
        Private columnNetConfig_WINS2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NetConfig"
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
        Public ReadOnly Property ID_NetConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_NetConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_DHCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_DHCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_IP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_SubnetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_Subnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_RouterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_Router
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_DNSNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_DNSName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_DNSDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_DNSDomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_DNS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_DNS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_DNS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_DNS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_WINS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_WINS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetConfig_WINS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetConfig_WINS2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NetConfigRow
            Get
                Return CType(Me.Rows(index),NetConfigRow)
            End Get
        End Property
        
        Public Event NetConfigRowChanging As NetConfigRowChangeEventHandler
        
        Public Event NetConfigRowChanged As NetConfigRowChangeEventHandler
        
        Public Event NetConfigRowDeleting As NetConfigRowChangeEventHandler
        
        Public Event NetConfigRowDeleted As NetConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNetConfigRow(ByVal row As NetConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNetConfigRow(ByVal parentSOSRowByNetConfig_FK00 As SOSRow, ByVal NetConfig_ID As Integer, ByVal NetConfig As String, ByVal NetConfig_DHCP As Boolean, ByVal NetConfig_IP As String, ByVal NetConfig_Subnet As String, ByVal NetConfig_Router As String, ByVal NetConfig_DNSName As String, ByVal NetConfig_DNSDomain As String, ByVal NetConfig_DNS1 As String, ByVal NetConfig_DNS2 As String, ByVal NetConfig_WINS1 As String, ByVal NetConfig_WINS2 As String) As NetConfigRow
            Dim rowNetConfigRow As NetConfigRow = CType(Me.NewRow,NetConfigRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByNetConfig_FK00(0), NetConfig_ID, NetConfig, NetConfig_DHCP, NetConfig_IP, NetConfig_Subnet, NetConfig_Router, NetConfig_DNSName, NetConfig_DNSDomain, NetConfig_DNS1, NetConfig_DNS2, NetConfig_WINS1, NetConfig_WINS2}
            rowNetConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNetConfigRow)
            Return rowNetConfigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_NetConfigNetConfig_ID(ByVal ID_NetConfig As String, ByVal NetConfig_ID As Integer) As NetConfigRow
            Return CType(Me.Rows.Find(New Object() {ID_NetConfig, NetConfig_ID}),NetConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NetConfigDataTable = CType(MyBase.Clone,NetConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NetConfigDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_NetConfig = MyBase.Columns("ID_NetConfig")
            Me.columnNetConfig_ID = MyBase.Columns("NetConfig_ID")
            Me.columnNetConfig = MyBase.Columns("NetConfig")
            Me.columnNetConfig_DHCP = MyBase.Columns("NetConfig_DHCP")
            Me.columnNetConfig_IP = MyBase.Columns("NetConfig_IP")
            Me.columnNetConfig_Subnet = MyBase.Columns("NetConfig_Subnet")
            Me.columnNetConfig_Router = MyBase.Columns("NetConfig_Router")
            Me.columnNetConfig_DNSName = MyBase.Columns("NetConfig_DNSName")
            Me.columnNetConfig_DNSDomain = MyBase.Columns("NetConfig_DNSDomain")
            Me.columnNetConfig_DNS1 = MyBase.Columns("NetConfig_DNS1")
            Me.columnNetConfig_DNS2 = MyBase.Columns("NetConfig_DNS2")
            Me.columnNetConfig_WINS1 = MyBase.Columns("NetConfig_WINS1")
            Me.columnNetConfig_WINS2 = MyBase.Columns("NetConfig_WINS2")
        End Sub
        
    End Class
    
End Class
