Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EventLogsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Event = New Global.System.Data.DataColumn("ID_Event", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Event)
            Me.columnEvent_Logfile = New Global.System.Data.DataColumn("Event_Logfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Logfile)
            Me.columnEvent_ID = New Global.System.Data.DataColumn("Event_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_ID)
            Me.columnEvent_Type = New Global.System.Data.DataColumn("Event_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Type)
            Me.columnEvent_Date = New Global.System.Data.DataColumn("Event_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Date)
            Me.columnEvent_Source = New Global.System.Data.DataColumn("Event_Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Source)
            Me.columnEvent_Code = New Global.System.Data.DataColumn("Event_Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Code)
            Me.columnEvent_User = New Global.System.Data.DataColumn("Event_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_User)
            Me.columnEvent_Message = New Global.System.Data.DataColumn("Event_Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Message)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("EventLogsKey1", New Global.System.Data.DataColumn() {Me.columnID_Event, Me.columnEvent_ID, Me.columnEvent_Logfile}, true))
            Me.columnID_Event.AllowDBNull = false
            Me.columnID_Event.MaxLength = 50
            Me.columnEvent_Logfile.AllowDBNull = false
            Me.columnEvent_Logfile.MaxLength = 100
            Me.columnEvent_ID.AllowDBNull = false
            Me.columnEvent_Type.MaxLength = 50
            Me.columnEvent_Source.MaxLength = 100
            Me.columnEvent_User.MaxLength = 50
            Me.columnEvent_Message.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEventLogsRow() As EventLogsRow
            Return CType(Me.NewRow,EventLogsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EventLogsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EventLogsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EventLogsRowChangedEvent) Is Nothing) Then
                RaiseEvent EventLogsRowChanged(Me, New EventLogsRowChangeEvent(CType(e.Row,EventLogsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EventLogsRowChangingEvent) Is Nothing) Then
                RaiseEvent EventLogsRowChanging(Me, New EventLogsRowChangeEvent(CType(e.Row,EventLogsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EventLogsRowDeletedEvent) Is Nothing) Then
                RaiseEvent EventLogsRowDeleted(Me, New EventLogsRowChangeEvent(CType(e.Row,EventLogsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EventLogsRowDeletingEvent) Is Nothing) Then
                RaiseEvent EventLogsRowDeleting(Me, New EventLogsRowChangeEvent(CType(e.Row,EventLogsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEventLogsRow(ByVal row As EventLogsRow)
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
            attribute2.FixedValue = "EventLogsDataTable"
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
    Public Class FileInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_FileInfo As Global.System.Data.DataColumn
        
        Private columnFileInfo_Path As Global.System.Data.DataColumn
        
        Private columnFileInfo_Version As Global.System.Data.DataColumn
        
        Private columnFileInfo_Size As Global.System.Data.DataColumn
        
        Private columnFileInfo_ModDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FileInfo"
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
        Public ReadOnly Property ID_FileInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_FileInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileInfo_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileInfo_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileInfo_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileInfo_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileInfo_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileInfo_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileInfo_ModDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileInfo_ModDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FileInfoRow
            Get
                Return CType(Me.Rows(index),FileInfoRow)
            End Get
        End Property
        
        Public Event FileInfoRowChanging As FileInfoRowChangeEventHandler
        
        Public Event FileInfoRowChanged As FileInfoRowChangeEventHandler
        
        Public Event FileInfoRowDeleting As FileInfoRowChangeEventHandler
        
        Public Event FileInfoRowDeleted As FileInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFileInfoRow(ByVal row As FileInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFileInfoRow(ByVal parentSOSRowByFK_FileInfo_SOS As SOSRow, ByVal FileInfo_Path As String, ByVal FileInfo_Version As String, ByVal FileInfo_Size As Integer, ByVal FileInfo_ModDate As Date) As FileInfoRow
            Dim rowFileInfoRow As FileInfoRow = CType(Me.NewRow,FileInfoRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByFK_FileInfo_SOS(0), FileInfo_Path, FileInfo_Version, FileInfo_Size, FileInfo_ModDate}
            rowFileInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileInfoRow)
            Return rowFileInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_FileInfoFileInfo_Path(ByVal ID_FileInfo As String, ByVal FileInfo_Path As String) As FileInfoRow
            Return CType(Me.Rows.Find(New Object() {ID_FileInfo, FileInfo_Path}),FileInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileInfoDataTable = CType(MyBase.Clone,FileInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_FileInfo = MyBase.Columns("ID_FileInfo")
            Me.columnFileInfo_Path = MyBase.Columns("FileInfo_Path")
            Me.columnFileInfo_Version = MyBase.Columns("FileInfo_Version")
            Me.columnFileInfo_Size = MyBase.Columns("FileInfo_Size")
            Me.columnFileInfo_ModDate = MyBase.Columns("FileInfo_ModDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_FileInfo = New Global.System.Data.DataColumn("ID_FileInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_FileInfo)
            Me.columnFileInfo_Path = New Global.System.Data.DataColumn("FileInfo_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileInfo_Path)
            Me.columnFileInfo_Version = New Global.System.Data.DataColumn("FileInfo_Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileInfo_Version)
            Me.columnFileInfo_Size = New Global.System.Data.DataColumn("FileInfo_Size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileInfo_Size)
            Me.columnFileInfo_ModDate = New Global.System.Data.DataColumn("FileInfo_ModDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileInfo_ModDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_FileInfo, Me.columnFileInfo_Path}, true))
            Me.columnID_FileInfo.AllowDBNull = false
            Me.columnID_FileInfo.MaxLength = 50
            Me.columnFileInfo_Path.AllowDBNull = false
            Me.columnFileInfo_Path.MaxLength = 150
            Me.columnFileInfo_Version.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFileInfoRow() As FileInfoRow
            Return CType(Me.NewRow,FileInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FileInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent FileInfoRowChanged(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FileInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent FileInfoRowChanging(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FileInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FileInfoRowDeleted(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FileInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FileInfoRowDeleting(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFileInfoRow(ByVal row As FileInfoRow)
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
            attribute2.FixedValue = "FileInfoDataTable"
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
    Partial Public Class MemoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Memory As Global.System.Data.DataColumn
        
        Private columnMemory As Global.System.Data.DataColumn
        
        Private columnMemory_Type As Global.System.Data.DataColumn
        
        Private columnMemory_Form As Global.System.Data.DataColumn
        
        Private columnMemory_Count As Global.System.Data.DataColumn
        
        Private columnMemory_Width As Global.System.Data.DataColumn
        
        Private columnMemory_Speed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Memory"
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
        Public ReadOnly Property ID_MemoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Memory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Memory_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Memory_FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory_Form
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Memory_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Memory_WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory_Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Memory_SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory_Speed
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MemoryRow
            Get
                Return CType(Me.Rows(index),MemoryRow)
            End Get
        End Property
        
        Public Event MemoryRowChanging As MemoryRowChangeEventHandler
        
        Public Event MemoryRowChanged As MemoryRowChangeEventHandler
        
        Public Event MemoryRowDeleting As MemoryRowChangeEventHandler
        
        Public Event MemoryRowDeleted As MemoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMemoryRow(ByVal row As MemoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMemoryRow(ByVal parentSOSRowByMemory_FK00 As SOSRow, ByVal Memory As Integer, ByVal Memory_Type As String, ByVal Memory_Form As String, ByVal Memory_Count As Integer, ByVal Memory_Width As Integer, ByVal Memory_Speed As Integer) As MemoryRow
            Dim rowMemoryRow As MemoryRow = CType(Me.NewRow,MemoryRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByMemory_FK00(0), Memory, Memory_Type, Memory_Form, Memory_Count, Memory_Width, Memory_Speed}
            rowMemoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMemoryRow)
            Return rowMemoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Memory(ByVal ID_Memory As String) As MemoryRow
            Return CType(Me.Rows.Find(New Object() {ID_Memory}),MemoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MemoryDataTable = CType(MyBase.Clone,MemoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MemoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Memory = MyBase.Columns("ID_Memory")
            Me.columnMemory = MyBase.Columns("Memory")
            Me.columnMemory_Type = MyBase.Columns("Memory_Type")
            Me.columnMemory_Form = MyBase.Columns("Memory_Form")
            Me.columnMemory_Count = MyBase.Columns("Memory_Count")
            Me.columnMemory_Width = MyBase.Columns("Memory_Width")
            Me.columnMemory_Speed = MyBase.Columns("Memory_Speed")
        End Sub
        
    End Class
    
End Class
