Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPCRow(ByVal row As PCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPCRow( _
                    ByVal parentSOSRowByPC_FK00 As SOSRow,  _
                    ByVal PC As String,  _
                    ByVal PC_Comment As String,  _
                    ByVal PC_ChassisType As String,  _
                    ByVal PC_DomainName As String,  _
                    ByVal PC_DomainNameNB As String,  _
                    ByVal PC_ADPath As String,  _
                    ByVal PC_SID As String,  _
                    ByVal PC_DomainRole As String,  _
                    ByVal PC_NumUsers As Integer,  _
                    ByVal PC_Timezone As Integer,  _
                    ByVal PC_DSTEnabled As Boolean,  _
                    ByVal PC_LastBoot As Date,  _
                    ByVal PC_LastLogin As Date,  _
                    ByVal PC_NetServices As Boolean,  _
                    ByVal PC_HAL As String,  _
                    ByVal PC_JoinedDomain As Date) As PCRow
            Dim rowPCRow As PCRow = CType(Me.NewRow,PCRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByPC_FK00(0), PC, PC_Comment, PC_ChassisType, PC_DomainName, PC_DomainNameNB, PC_ADPath, PC_SID, PC_DomainRole, PC_NumUsers, PC_Timezone, PC_DSTEnabled, PC_LastBoot, PC_LastLogin, PC_NetServices, PC_HAL, PC_JoinedDomain}
            rowPCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPCRow)
            Return rowPCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PC(ByVal ID_PC As String) As PCRow
            Return CType(Me.Rows.Find(New Object() {ID_PC}),PCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PCDataTable = CType(MyBase.Clone,PCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PCDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_PC = MyBase.Columns("ID_PC")
            Me.columnPC = MyBase.Columns("PC")
            Me.columnPC_Comment = MyBase.Columns("PC_Comment")
            Me.columnPC_ChassisType = MyBase.Columns("PC_ChassisType")
            Me.columnPC_DomainName = MyBase.Columns("PC_DomainName")
            Me.columnPC_DomainNameNB = MyBase.Columns("PC_DomainNameNB")
            Me.columnPC_ADPath = MyBase.Columns("PC_ADPath")
            Me.columnPC_SID = MyBase.Columns("PC_SID")
            Me.columnPC_DomainRole = MyBase.Columns("PC_DomainRole")
            Me.columnPC_NumUsers = MyBase.Columns("PC_NumUsers")
            Me.columnPC_Timezone = MyBase.Columns("PC_Timezone")
            Me.columnPC_DSTEnabled = MyBase.Columns("PC_DSTEnabled")
            Me.columnPC_LastBoot = MyBase.Columns("PC_LastBoot")
            Me.columnPC_LastLogin = MyBase.Columns("PC_LastLogin")
            Me.columnPC_NetServices = MyBase.Columns("PC_NetServices")
            Me.columnPC_HAL = MyBase.Columns("PC_HAL")
            Me.columnPC_JoinedDomain = MyBase.Columns("PC_JoinedDomain")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_PC = New Global.System.Data.DataColumn("ID_PC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PC)
            Me.columnPC = New Global.System.Data.DataColumn("PC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC)
            Me.columnPC_Comment = New Global.System.Data.DataColumn("PC_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_Comment)
            Me.columnPC_ChassisType = New Global.System.Data.DataColumn("PC_ChassisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_ChassisType)
            Me.columnPC_DomainName = New Global.System.Data.DataColumn("PC_DomainName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_DomainName)
            Me.columnPC_DomainNameNB = New Global.System.Data.DataColumn("PC_DomainNameNB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_DomainNameNB)
            Me.columnPC_ADPath = New Global.System.Data.DataColumn("PC_ADPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_ADPath)
            Me.columnPC_SID = New Global.System.Data.DataColumn("PC_SID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_SID)
            Me.columnPC_DomainRole = New Global.System.Data.DataColumn("PC_DomainRole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_DomainRole)
            Me.columnPC_NumUsers = New Global.System.Data.DataColumn("PC_NumUsers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_NumUsers)
            Me.columnPC_Timezone = New Global.System.Data.DataColumn("PC_Timezone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_Timezone)
            Me.columnPC_DSTEnabled = New Global.System.Data.DataColumn("PC_DSTEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_DSTEnabled)
            Me.columnPC_LastBoot = New Global.System.Data.DataColumn("PC_LastBoot", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_LastBoot)
            Me.columnPC_LastLogin = New Global.System.Data.DataColumn("PC_LastLogin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_LastLogin)
            Me.columnPC_NetServices = New Global.System.Data.DataColumn("PC_NetServices", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_NetServices)
            Me.columnPC_HAL = New Global.System.Data.DataColumn("PC_HAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_HAL)
            Me.columnPC_JoinedDomain = New Global.System.Data.DataColumn("PC_JoinedDomain", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_JoinedDomain)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_PC}, true))
            Me.columnID_PC.AllowDBNull = false
            Me.columnID_PC.Unique = true
            Me.columnID_PC.MaxLength = 50
            Me.columnPC.MaxLength = 100
            Me.columnPC_Comment.MaxLength = 100
            Me.columnPC_ChassisType.MaxLength = 50
            Me.columnPC_DomainName.MaxLength = 100
            Me.columnPC_DomainNameNB.MaxLength = 50
            Me.columnPC_ADPath.MaxLength = 150
            Me.columnPC_SID.MaxLength = 100
            Me.columnPC_DomainRole.MaxLength = 50
            Me.columnPC_DSTEnabled.AllowDBNull = false
            Me.columnPC_NetServices.AllowDBNull = false
            Me.columnPC_HAL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPCRow() As PCRow
            Return CType(Me.NewRow,PCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PCRowChangedEvent) Is Nothing) Then
                RaiseEvent PCRowChanged(Me, New PCRowChangeEvent(CType(e.Row,PCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PCRowChangingEvent) Is Nothing) Then
                RaiseEvent PCRowChanging(Me, New PCRowChangeEvent(CType(e.Row,PCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PCRowDeletedEvent) Is Nothing) Then
                RaiseEvent PCRowDeleted(Me, New PCRowChangeEvent(CType(e.Row,PCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PCRowDeletingEvent) Is Nothing) Then
                RaiseEvent PCRowDeleting(Me, New PCRowChangeEvent(CType(e.Row,PCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePCRow(ByVal row As PCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SOSOSDataSet = New SOSOSDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PCDataTable"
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
    Public Class PermissionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Perm As Global.System.Data.DataColumn
        
        Private columnPerm_ID As Global.System.Data.DataColumn
        
        Private columnPerm_Target As Global.System.Data.DataColumn
        
        Private columnPerm_Type As Global.System.Data.DataColumn
        
        Private columnPerm_Name As Global.System.Data.DataColumn
        
        Private columnPerm_Permission As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Permissions"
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
        Public ReadOnly Property ID_PermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Perm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Perm_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerm_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Perm_TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerm_Target
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Perm_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerm_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Perm_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerm_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Perm_PermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerm_Permission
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PermissionsRow
            Get
                Return CType(Me.Rows(index),PermissionsRow)
            End Get
        End Property
        
        Public Event PermissionsRowChanging As PermissionsRowChangeEventHandler
        
        Public Event PermissionsRowChanged As PermissionsRowChangeEventHandler
        
        Public Event PermissionsRowDeleting As PermissionsRowChangeEventHandler
        
        Public Event PermissionsRowDeleted As PermissionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPermissionsRow(ByVal row As PermissionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPermissionsRow(ByVal ID_Perm As String, ByVal Perm_ID As Integer, ByVal Perm_Target As String, ByVal Perm_Type As String, ByVal Perm_Name As String, ByVal Perm_Permission As String) As PermissionsRow
            Dim rowPermissionsRow As PermissionsRow = CType(Me.NewRow,PermissionsRow)
            Dim columnValuesArray() As Object = New Object() {ID_Perm, Perm_ID, Perm_Target, Perm_Type, Perm_Name, Perm_Permission}
            rowPermissionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPermissionsRow)
            Return rowPermissionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PermPerm_ID(ByVal ID_Perm As String, ByVal Perm_ID As Integer) As PermissionsRow
            Return CType(Me.Rows.Find(New Object() {ID_Perm, Perm_ID}),PermissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PermissionsDataTable = CType(MyBase.Clone,PermissionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PermissionsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Perm = MyBase.Columns("ID_Perm")
            Me.columnPerm_ID = MyBase.Columns("Perm_ID")
            Me.columnPerm_Target = MyBase.Columns("Perm_Target")
            Me.columnPerm_Type = MyBase.Columns("Perm_Type")
            Me.columnPerm_Name = MyBase.Columns("Perm_Name")
            Me.columnPerm_Permission = MyBase.Columns("Perm_Permission")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Perm = New Global.System.Data.DataColumn("ID_Perm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Perm)
            Me.columnPerm_ID = New Global.System.Data.DataColumn("Perm_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerm_ID)
            Me.columnPerm_Target = New Global.System.Data.DataColumn("Perm_Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerm_Target)
            Me.columnPerm_Type = New Global.System.Data.DataColumn("Perm_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerm_Type)
            Me.columnPerm_Name = New Global.System.Data.DataColumn("Perm_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerm_Name)
            Me.columnPerm_Permission = New Global.System.Data.DataColumn("Perm_Permission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerm_Permission)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Perm, Me.columnPerm_ID}, true))
            Me.columnID_Perm.AllowDBNull = false
            Me.columnID_Perm.MaxLength = 50
            Me.columnPerm_ID.AllowDBNull = false
            Me.columnPerm_Target.MaxLength = 100
            Me.columnPerm_Type.MaxLength = 100
            Me.columnPerm_Name.MaxLength = 50
            Me.columnPerm_Permission.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPermissionsRow() As PermissionsRow
            Return CType(Me.NewRow,PermissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PermissionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PermissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PermissionsRowChangedEvent) Is Nothing) Then
                RaiseEvent PermissionsRowChanged(Me, New PermissionsRowChangeEvent(CType(e.Row,PermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PermissionsRowChangingEvent) Is Nothing) Then
                RaiseEvent PermissionsRowChanging(Me, New PermissionsRowChangeEvent(CType(e.Row,PermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PermissionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent PermissionsRowDeleted(Me, New PermissionsRowChangeEvent(CType(e.Row,PermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PermissionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent PermissionsRowDeleting(Me, New PermissionsRowChangeEvent(CType(e.Row,PermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePermissionsRow(ByVal row As PermissionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SOSOSDataSet = New SOSOSDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PermissionsDataTable"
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
    Partial Public Class PortsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Ports As Global.System.Data.DataColumn
        
        Private columnPorts_Serial As Global.System.Data.DataColumn
        
        Private columnPorts_Parallel As Global.System.Data.DataColumn
        
        Private columnPorts_IR As Global.System.Data.DataColumn
        
        Private columnPorts_PCMCIA As Global.System.Data.DataColumn
        
        Private columnPorts_USB As Global.System.Data.DataColumn
        
        Private columnPorts_Firewire As Global.System.Data.DataColumn
        
        Private columnPorts_Message As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ports"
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
        
    End Class
    
End Class
