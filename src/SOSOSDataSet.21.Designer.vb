Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VirusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVirusRow(ByVal parentSOSRowByVirus_FK00 As SOSRow, ByVal Virus_ID As Integer, ByVal Virus_Name As String, ByVal Virus_Date As Date, ByVal Virus_User As String, ByVal Virus_Location As String, ByVal Virus_Action As String) As VirusRow
            Dim rowVirusRow As VirusRow = CType(Me.NewRow,VirusRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByVirus_FK00(0), Virus_ID, Virus_Name, Virus_Date, Virus_User, Virus_Location, Virus_Action}
            rowVirusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVirusRow)
            Return rowVirusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_VirusVirus_ID(ByVal ID_Virus As String, ByVal Virus_ID As Integer) As VirusRow
            Return CType(Me.Rows.Find(New Object() {ID_Virus, Virus_ID}),VirusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VirusDataTable = CType(MyBase.Clone,VirusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VirusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Virus = MyBase.Columns("ID_Virus")
            Me.columnVirus_ID = MyBase.Columns("Virus_ID")
            Me.columnVirus_Name = MyBase.Columns("Virus_Name")
            Me.columnVirus_Date = MyBase.Columns("Virus_Date")
            Me.columnVirus_User = MyBase.Columns("Virus_User")
            Me.columnVirus_Location = MyBase.Columns("Virus_Location")
            Me.columnVirus_Action = MyBase.Columns("Virus_Action")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Virus = New Global.System.Data.DataColumn("ID_Virus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Virus)
            Me.columnVirus_ID = New Global.System.Data.DataColumn("Virus_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_ID)
            Me.columnVirus_Name = New Global.System.Data.DataColumn("Virus_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Name)
            Me.columnVirus_Date = New Global.System.Data.DataColumn("Virus_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Date)
            Me.columnVirus_User = New Global.System.Data.DataColumn("Virus_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_User)
            Me.columnVirus_Location = New Global.System.Data.DataColumn("Virus_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Location)
            Me.columnVirus_Action = New Global.System.Data.DataColumn("Virus_Action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Action)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Virus, Me.columnVirus_ID}, true))
            Me.columnID_Virus.AllowDBNull = false
            Me.columnID_Virus.MaxLength = 50
            Me.columnVirus_ID.AllowDBNull = false
            Me.columnVirus_Name.MaxLength = 100
            Me.columnVirus_User.MaxLength = 50
            Me.columnVirus_Location.MaxLength = 255
            Me.columnVirus_Action.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVirusRow() As VirusRow
            Return CType(Me.NewRow,VirusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VirusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VirusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VirusRowChangedEvent) Is Nothing) Then
                RaiseEvent VirusRowChanged(Me, New VirusRowChangeEvent(CType(e.Row,VirusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VirusRowChangingEvent) Is Nothing) Then
                RaiseEvent VirusRowChanging(Me, New VirusRowChangeEvent(CType(e.Row,VirusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VirusRowDeletedEvent) Is Nothing) Then
                RaiseEvent VirusRowDeleted(Me, New VirusRowChangeEvent(CType(e.Row,VirusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VirusRowDeletingEvent) Is Nothing) Then
                RaiseEvent VirusRowDeleting(Me, New VirusRowChangeEvent(CType(e.Row,VirusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVirusRow(ByVal row As VirusRow)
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
            attribute2.FixedValue = "VirusDataTable"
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
    Public Class SystemDriversDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Driver As Global.System.Data.DataColumn
        
        Private columnDriver_Name As Global.System.Data.DataColumn
        
        Private columnDriver_Description As Global.System.Data.DataColumn
        
        Private columnDriver_Path As Global.System.Data.DataColumn
        
        Private columnDriver_Type As Global.System.Data.DataColumn
        
        Private columnDriver_StartMode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SystemDrivers"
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
        Public ReadOnly Property ID_DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Driver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Driver_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Driver_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Driver_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Driver_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Driver_StartModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_StartMode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SystemDriversRow
            Get
                Return CType(Me.Rows(index),SystemDriversRow)
            End Get
        End Property
        
        Public Event SystemDriversRowChanging As SystemDriversRowChangeEventHandler
        
        Public Event SystemDriversRowChanged As SystemDriversRowChangeEventHandler
        
        Public Event SystemDriversRowDeleting As SystemDriversRowChangeEventHandler
        
        Public Event SystemDriversRowDeleted As SystemDriversRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSystemDriversRow(ByVal row As SystemDriversRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSystemDriversRow(ByVal parentSOSRowByFK_SOS_SystemDrivers As SOSRow, ByVal Driver_Name As String, ByVal Driver_Description As String, ByVal Driver_Path As String, ByVal Driver_Type As String, ByVal Driver_StartMode As String) As SystemDriversRow
            Dim rowSystemDriversRow As SystemDriversRow = CType(Me.NewRow,SystemDriversRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByFK_SOS_SystemDrivers(0), Driver_Name, Driver_Description, Driver_Path, Driver_Type, Driver_StartMode}
            rowSystemDriversRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSystemDriversRow)
            Return rowSystemDriversRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_DriverDriver_Name(ByVal ID_Driver As String, ByVal Driver_Name As String) As SystemDriversRow
            Return CType(Me.Rows.Find(New Object() {ID_Driver, Driver_Name}),SystemDriversRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SystemDriversDataTable = CType(MyBase.Clone,SystemDriversDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SystemDriversDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Driver = MyBase.Columns("ID_Driver")
            Me.columnDriver_Name = MyBase.Columns("Driver_Name")
            Me.columnDriver_Description = MyBase.Columns("Driver_Description")
            Me.columnDriver_Path = MyBase.Columns("Driver_Path")
            Me.columnDriver_Type = MyBase.Columns("Driver_Type")
            Me.columnDriver_StartMode = MyBase.Columns("Driver_StartMode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Driver = New Global.System.Data.DataColumn("ID_Driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Driver)
            Me.columnDriver_Name = New Global.System.Data.DataColumn("Driver_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver_Name)
            Me.columnDriver_Description = New Global.System.Data.DataColumn("Driver_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver_Description)
            Me.columnDriver_Path = New Global.System.Data.DataColumn("Driver_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver_Path)
            Me.columnDriver_Type = New Global.System.Data.DataColumn("Driver_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver_Type)
            Me.columnDriver_StartMode = New Global.System.Data.DataColumn("Driver_StartMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver_StartMode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SystemDriversKey1", New Global.System.Data.DataColumn() {Me.columnID_Driver, Me.columnDriver_Name}, true))
            Me.columnID_Driver.AllowDBNull = false
            Me.columnID_Driver.MaxLength = 50
            Me.columnDriver_Name.AllowDBNull = false
            Me.columnDriver_Name.MaxLength = 100
            Me.columnDriver_Description.MaxLength = 100
            Me.columnDriver_Path.MaxLength = 150
            Me.columnDriver_Type.MaxLength = 50
            Me.columnDriver_StartMode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSystemDriversRow() As SystemDriversRow
            Return CType(Me.NewRow,SystemDriversRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SystemDriversRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SystemDriversRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SystemDriversRowChangedEvent) Is Nothing) Then
                RaiseEvent SystemDriversRowChanged(Me, New SystemDriversRowChangeEvent(CType(e.Row,SystemDriversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SystemDriversRowChangingEvent) Is Nothing) Then
                RaiseEvent SystemDriversRowChanging(Me, New SystemDriversRowChangeEvent(CType(e.Row,SystemDriversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SystemDriversRowDeletedEvent) Is Nothing) Then
                RaiseEvent SystemDriversRowDeleted(Me, New SystemDriversRowChangeEvent(CType(e.Row,SystemDriversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SystemDriversRowDeletingEvent) Is Nothing) Then
                RaiseEvent SystemDriversRowDeleting(Me, New SystemDriversRowChangeEvent(CType(e.Row,SystemDriversRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSystemDriversRow(ByVal row As SystemDriversRow)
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
            attribute2.FixedValue = "SystemDriversDataTable"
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
    Partial Public Class ProfilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Profile As Global.System.Data.DataColumn
        
        Private columnProfile As Global.System.Data.DataColumn
        
        Private columnProfile_Path As Global.System.Data.DataColumn
        
        Private columnProfile_Owner As Global.System.Data.DataColumn
        
        Private columnProfile_IsAdmin As Global.System.Data.DataColumn
        
        Private columnProfile_LastLoad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Profiles"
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
        Public ReadOnly Property ID_ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Profile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Profile_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfile_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Profile_OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfile_Owner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Profile_IsAdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfile_IsAdmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Profile_LastLoadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfile_LastLoad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProfilesRow
            Get
                Return CType(Me.Rows(index),ProfilesRow)
            End Get
        End Property
        
        Public Event ProfilesRowChanging As ProfilesRowChangeEventHandler
        
        Public Event ProfilesRowChanged As ProfilesRowChangeEventHandler
        
        Public Event ProfilesRowDeleting As ProfilesRowChangeEventHandler
        
        Public Event ProfilesRowDeleted As ProfilesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProfilesRow(ByVal row As ProfilesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
