Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DisksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDisksRow() As DisksRow
            Return CType(Me.NewRow,DisksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DisksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DisksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DisksRowChangedEvent) Is Nothing) Then
                RaiseEvent DisksRowChanged(Me, New DisksRowChangeEvent(CType(e.Row,DisksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DisksRowChangingEvent) Is Nothing) Then
                RaiseEvent DisksRowChanging(Me, New DisksRowChangeEvent(CType(e.Row,DisksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DisksRowDeletedEvent) Is Nothing) Then
                RaiseEvent DisksRowDeleted(Me, New DisksRowChangeEvent(CType(e.Row,DisksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DisksRowDeletingEvent) Is Nothing) Then
                RaiseEvent DisksRowDeleting(Me, New DisksRowChangeEvent(CType(e.Row,DisksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDisksRow(ByVal row As DisksRow)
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
            attribute2.FixedValue = "DisksDataTable"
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
    Public Class DrivesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Drive As Global.System.Data.DataColumn
        
        Private columnDrive As Global.System.Data.DataColumn
        
        Private columnDrive_Size As Global.System.Data.DataColumn
        
        Private columnDrive_FreeSpace As Global.System.Data.DataColumn
        
        Private columnDrive_Type As Global.System.Data.DataColumn
        
        Private columnDrive_FileSystem As Global.System.Data.DataColumn
        
        Private columnDrive_MediaType As Global.System.Data.DataColumn
        
        Private columnDrive_VolumeName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Drives"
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
        Public ReadOnly Property ID_DriveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Drive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drive_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drive_FreeSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_FreeSpace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drive_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drive_FileSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_FileSystem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drive_MediaTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_MediaType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drive_VolumeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrive_VolumeName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DrivesRow
            Get
                Return CType(Me.Rows(index),DrivesRow)
            End Get
        End Property
        
        Public Event DrivesRowChanging As DrivesRowChangeEventHandler
        
        Public Event DrivesRowChanged As DrivesRowChangeEventHandler
        
        Public Event DrivesRowDeleting As DrivesRowChangeEventHandler
        
        Public Event DrivesRowDeleted As DrivesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDrivesRow(ByVal row As DrivesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDrivesRow(ByVal parentSOSRowByDrives_FK00 As SOSRow, ByVal Drive As String, ByVal Drive_Size As Integer, ByVal Drive_FreeSpace As Integer, ByVal Drive_Type As String, ByVal Drive_FileSystem As String, ByVal Drive_MediaType As String, ByVal Drive_VolumeName As String) As DrivesRow
            Dim rowDrivesRow As DrivesRow = CType(Me.NewRow,DrivesRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByDrives_FK00(0), Drive, Drive_Size, Drive_FreeSpace, Drive_Type, Drive_FileSystem, Drive_MediaType, Drive_VolumeName}
            rowDrivesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDrivesRow)
            Return rowDrivesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_DriveDrive(ByVal ID_Drive As String, ByVal Drive As String) As DrivesRow
            Return CType(Me.Rows.Find(New Object() {ID_Drive, Drive}),DrivesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DrivesDataTable = CType(MyBase.Clone,DrivesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DrivesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Drive = MyBase.Columns("ID_Drive")
            Me.columnDrive = MyBase.Columns("Drive")
            Me.columnDrive_Size = MyBase.Columns("Drive_Size")
            Me.columnDrive_FreeSpace = MyBase.Columns("Drive_FreeSpace")
            Me.columnDrive_Type = MyBase.Columns("Drive_Type")
            Me.columnDrive_FileSystem = MyBase.Columns("Drive_FileSystem")
            Me.columnDrive_MediaType = MyBase.Columns("Drive_MediaType")
            Me.columnDrive_VolumeName = MyBase.Columns("Drive_VolumeName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Drive = New Global.System.Data.DataColumn("ID_Drive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drive)
            Me.columnDrive = New Global.System.Data.DataColumn("Drive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive)
            Me.columnDrive_Size = New Global.System.Data.DataColumn("Drive_Size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive_Size)
            Me.columnDrive_FreeSpace = New Global.System.Data.DataColumn("Drive_FreeSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive_FreeSpace)
            Me.columnDrive_Type = New Global.System.Data.DataColumn("Drive_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive_Type)
            Me.columnDrive_FileSystem = New Global.System.Data.DataColumn("Drive_FileSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive_FileSystem)
            Me.columnDrive_MediaType = New Global.System.Data.DataColumn("Drive_MediaType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive_MediaType)
            Me.columnDrive_VolumeName = New Global.System.Data.DataColumn("Drive_VolumeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrive_VolumeName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Drive, Me.columnDrive}, true))
            Me.columnID_Drive.AllowDBNull = false
            Me.columnID_Drive.MaxLength = 50
            Me.columnDrive.AllowDBNull = false
            Me.columnDrive.MaxLength = 100
            Me.columnDrive_Type.MaxLength = 50
            Me.columnDrive_FileSystem.MaxLength = 50
            Me.columnDrive_MediaType.MaxLength = 50
            Me.columnDrive_VolumeName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDrivesRow() As DrivesRow
            Return CType(Me.NewRow,DrivesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DrivesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DrivesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DrivesRowChangedEvent) Is Nothing) Then
                RaiseEvent DrivesRowChanged(Me, New DrivesRowChangeEvent(CType(e.Row,DrivesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DrivesRowChangingEvent) Is Nothing) Then
                RaiseEvent DrivesRowChanging(Me, New DrivesRowChangeEvent(CType(e.Row,DrivesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DrivesRowDeletedEvent) Is Nothing) Then
                RaiseEvent DrivesRowDeleted(Me, New DrivesRowChangeEvent(CType(e.Row,DrivesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DrivesRowDeletingEvent) Is Nothing) Then
                RaiseEvent DrivesRowDeleting(Me, New DrivesRowChangeEvent(CType(e.Row,DrivesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDrivesRow(ByVal row As DrivesRow)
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
            attribute2.FixedValue = "DrivesDataTable"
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
    Partial Public Class EventLogsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Event As Global.System.Data.DataColumn
        
        Private columnEvent_Logfile As Global.System.Data.DataColumn
        
        Private columnEvent_ID As Global.System.Data.DataColumn
        
        Private columnEvent_Type As Global.System.Data.DataColumn
        
        Private columnEvent_Date As Global.System.Data.DataColumn
        
        Private columnEvent_Source As Global.System.Data.DataColumn
        
        Private columnEvent_Code As Global.System.Data.DataColumn
        
        Private columnEvent_User As Global.System.Data.DataColumn
        
        Private columnEvent_Message As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EventLogs"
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
        Public ReadOnly Property ID_EventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Event
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_LogfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_Logfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_Source
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Event_MessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvent_Message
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EventLogsRow
            Get
                Return CType(Me.Rows(index),EventLogsRow)
            End Get
        End Property
        
        Public Event EventLogsRowChanging As EventLogsRowChangeEventHandler
        
        Public Event EventLogsRowChanged As EventLogsRowChangeEventHandler
        
        Public Event EventLogsRowDeleting As EventLogsRowChangeEventHandler
        
        Public Event EventLogsRowDeleted As EventLogsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEventLogsRow(ByVal row As EventLogsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEventLogsRow(ByVal parentSOSRowByEvents_FK00 As SOSRow, ByVal Event_Logfile As String, ByVal Event_ID As Integer, ByVal Event_Type As String, ByVal Event_Date As Date, ByVal Event_Source As String, ByVal Event_Code As Integer, ByVal Event_User As String, ByVal Event_Message As String) As EventLogsRow
            Dim rowEventLogsRow As EventLogsRow = CType(Me.NewRow,EventLogsRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByEvents_FK00(0), Event_Logfile, Event_ID, Event_Type, Event_Date, Event_Source, Event_Code, Event_User, Event_Message}
            rowEventLogsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEventLogsRow)
            Return rowEventLogsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_EventEvent_IDEvent_Logfile(ByVal ID_Event As String, ByVal Event_ID As Integer, ByVal Event_Logfile As String) As EventLogsRow
            Return CType(Me.Rows.Find(New Object() {ID_Event, Event_ID, Event_Logfile}),EventLogsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EventLogsDataTable = CType(MyBase.Clone,EventLogsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EventLogsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Event = MyBase.Columns("ID_Event")
            Me.columnEvent_Logfile = MyBase.Columns("Event_Logfile")
            Me.columnEvent_ID = MyBase.Columns("Event_ID")
            Me.columnEvent_Type = MyBase.Columns("Event_Type")
            Me.columnEvent_Date = MyBase.Columns("Event_Date")
            Me.columnEvent_Source = MyBase.Columns("Event_Source")
            Me.columnEvent_Code = MyBase.Columns("Event_Code")
            Me.columnEvent_User = MyBase.Columns("Event_User")
            Me.columnEvent_Message = MyBase.Columns("Event_Message")
        End Sub
        
    End Class
    
End Class
