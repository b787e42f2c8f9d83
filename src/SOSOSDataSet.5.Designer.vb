Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AdminsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Admin = New Global.System.Data.DataColumn("ID_Admin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Admin)
            Me.columnAdmin_UserID = New Global.System.Data.DataColumn("Admin_UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmin_UserID)
            Me.columnAdmin_AcctType = New Global.System.Data.DataColumn("Admin_AcctType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmin_AcctType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Admin, Me.columnAdmin_UserID}, true))
            Me.columnID_Admin.AllowDBNull = false
            Me.columnID_Admin.MaxLength = 50
            Me.columnAdmin_UserID.AllowDBNull = false
            Me.columnAdmin_UserID.MaxLength = 100
            Me.columnAdmin_AcctType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdminsRow() As AdminsRow
            Return CType(Me.NewRow,AdminsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdminsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdminsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AdminsRowChangedEvent) Is Nothing) Then
                RaiseEvent AdminsRowChanged(Me, New AdminsRowChangeEvent(CType(e.Row,AdminsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AdminsRowChangingEvent) Is Nothing) Then
                RaiseEvent AdminsRowChanging(Me, New AdminsRowChangeEvent(CType(e.Row,AdminsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AdminsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AdminsRowDeleted(Me, New AdminsRowChangeEvent(CType(e.Row,AdminsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AdminsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AdminsRowDeleting(Me, New AdminsRowChangeEvent(CType(e.Row,AdminsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdminsRow(ByVal row As AdminsRow)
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
            attribute2.FixedValue = "AdminsDataTable"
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
    Public Class AutoUpdateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_AutoUpdate As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_LastQFE As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_LastQFEDate As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_Enabled As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_UseSUS As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_Options As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_Server As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_State As Global.System.Data.DataColumn
        
        Private columnAutoUpdate_NextRun As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AutoUpdate"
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
        Public ReadOnly Property ID_AutoUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_AutoUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_LastQFEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_LastQFE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_LastQFEDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_LastQFEDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_Enabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_UseSUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_UseSUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_OptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_Options
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_ServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_Server
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoUpdate_NextRunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate_NextRun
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AutoUpdateRow
            Get
                Return CType(Me.Rows(index),AutoUpdateRow)
            End Get
        End Property
        
        Public Event AutoUpdateRowChanging As AutoUpdateRowChangeEventHandler
        
        Public Event AutoUpdateRowChanged As AutoUpdateRowChangeEventHandler
        
        Public Event AutoUpdateRowDeleting As AutoUpdateRowChangeEventHandler
        
        Public Event AutoUpdateRowDeleted As AutoUpdateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAutoUpdateRow(ByVal row As AutoUpdateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAutoUpdateRow(ByVal parentSOSRowByAutoUpdate_FK00 As SOSRow, ByVal AutoUpdate_LastQFE As String, ByVal AutoUpdate_LastQFEDate As Date, ByVal AutoUpdate_Enabled As Boolean, ByVal AutoUpdate_UseSUS As Boolean, ByVal AutoUpdate_Options As String, ByVal AutoUpdate_Server As String, ByVal AutoUpdate_State As String, ByVal AutoUpdate_NextRun As Date) As AutoUpdateRow
            Dim rowAutoUpdateRow As AutoUpdateRow = CType(Me.NewRow,AutoUpdateRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByAutoUpdate_FK00(0), AutoUpdate_LastQFE, AutoUpdate_LastQFEDate, AutoUpdate_Enabled, AutoUpdate_UseSUS, AutoUpdate_Options, AutoUpdate_Server, AutoUpdate_State, AutoUpdate_NextRun}
            rowAutoUpdateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAutoUpdateRow)
            Return rowAutoUpdateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_AutoUpdate(ByVal ID_AutoUpdate As String) As AutoUpdateRow
            Return CType(Me.Rows.Find(New Object() {ID_AutoUpdate}),AutoUpdateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AutoUpdateDataTable = CType(MyBase.Clone,AutoUpdateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AutoUpdateDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_AutoUpdate = MyBase.Columns("ID_AutoUpdate")
            Me.columnAutoUpdate_LastQFE = MyBase.Columns("AutoUpdate_LastQFE")
            Me.columnAutoUpdate_LastQFEDate = MyBase.Columns("AutoUpdate_LastQFEDate")
            Me.columnAutoUpdate_Enabled = MyBase.Columns("AutoUpdate_Enabled")
            Me.columnAutoUpdate_UseSUS = MyBase.Columns("AutoUpdate_UseSUS")
            Me.columnAutoUpdate_Options = MyBase.Columns("AutoUpdate_Options")
            Me.columnAutoUpdate_Server = MyBase.Columns("AutoUpdate_Server")
            Me.columnAutoUpdate_State = MyBase.Columns("AutoUpdate_State")
            Me.columnAutoUpdate_NextRun = MyBase.Columns("AutoUpdate_NextRun")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_AutoUpdate = New Global.System.Data.DataColumn("ID_AutoUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_AutoUpdate)
            Me.columnAutoUpdate_LastQFE = New Global.System.Data.DataColumn("AutoUpdate_LastQFE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_LastQFE)
            Me.columnAutoUpdate_LastQFEDate = New Global.System.Data.DataColumn("AutoUpdate_LastQFEDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_LastQFEDate)
            Me.columnAutoUpdate_Enabled = New Global.System.Data.DataColumn("AutoUpdate_Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_Enabled)
            Me.columnAutoUpdate_UseSUS = New Global.System.Data.DataColumn("AutoUpdate_UseSUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_UseSUS)
            Me.columnAutoUpdate_Options = New Global.System.Data.DataColumn("AutoUpdate_Options", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_Options)
            Me.columnAutoUpdate_Server = New Global.System.Data.DataColumn("AutoUpdate_Server", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_Server)
            Me.columnAutoUpdate_State = New Global.System.Data.DataColumn("AutoUpdate_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_State)
            Me.columnAutoUpdate_NextRun = New Global.System.Data.DataColumn("AutoUpdate_NextRun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate_NextRun)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_AutoUpdate}, true))
            Me.columnID_AutoUpdate.AllowDBNull = false
            Me.columnID_AutoUpdate.Unique = true
            Me.columnID_AutoUpdate.MaxLength = 50
            Me.columnAutoUpdate_LastQFE.MaxLength = 100
            Me.columnAutoUpdate_Enabled.AllowDBNull = false
            Me.columnAutoUpdate_UseSUS.AllowDBNull = false
            Me.columnAutoUpdate_Options.MaxLength = 50
            Me.columnAutoUpdate_Server.MaxLength = 50
            Me.columnAutoUpdate_State.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAutoUpdateRow() As AutoUpdateRow
            Return CType(Me.NewRow,AutoUpdateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AutoUpdateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AutoUpdateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AutoUpdateRowChangedEvent) Is Nothing) Then
                RaiseEvent AutoUpdateRowChanged(Me, New AutoUpdateRowChangeEvent(CType(e.Row,AutoUpdateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AutoUpdateRowChangingEvent) Is Nothing) Then
                RaiseEvent AutoUpdateRowChanging(Me, New AutoUpdateRowChangeEvent(CType(e.Row,AutoUpdateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AutoUpdateRowDeletedEvent) Is Nothing) Then
                RaiseEvent AutoUpdateRowDeleted(Me, New AutoUpdateRowChangeEvent(CType(e.Row,AutoUpdateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AutoUpdateRowDeletingEvent) Is Nothing) Then
                RaiseEvent AutoUpdateRowDeleting(Me, New AutoUpdateRowChangeEvent(CType(e.Row,AutoUpdateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAutoUpdateRow(ByVal row As AutoUpdateRow)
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
            attribute2.FixedValue = "AutoUpdateDataTable"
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
    Partial Public Class BIOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_BIOS As Global.System.Data.DataColumn
        
        Private columnBIOS As Global.System.Data.DataColumn
        
        Private columnBIOS_Version As Global.System.Data.DataColumn
        
        Private columnBIOS_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BIOS"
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
        Public ReadOnly Property ID_BIOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_BIOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIOS_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOS_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIOS_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOS_Date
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BIOSRow
            Get
                Return CType(Me.Rows(index),BIOSRow)
            End Get
        End Property
        
        Public Event BIOSRowChanging As BIOSRowChangeEventHandler
        
        Public Event BIOSRowChanged As BIOSRowChangeEventHandler
        
        Public Event BIOSRowDeleting As BIOSRowChangeEventHandler
        
        Public Event BIOSRowDeleted As BIOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBIOSRow(ByVal row As BIOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBIOSRow(ByVal parentSOSRowByBIOS_FK00 As SOSRow, ByVal BIOS As String, ByVal BIOS_Version As String, ByVal BIOS_Date As Date) As BIOSRow
            Dim rowBIOSRow As BIOSRow = CType(Me.NewRow,BIOSRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByBIOS_FK00(0), BIOS, BIOS_Version, BIOS_Date}
            rowBIOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBIOSRow)
            Return rowBIOSRow
        End Function
        
    End Class
    
End Class
