Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProfilesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProfilesRow(ByVal parentSOSRowBySOS_Profiles As SOSRow, ByVal Profile As String, ByVal Profile_Path As String, ByVal Profile_Owner As String, ByVal Profile_IsAdmin As Boolean, ByVal Profile_LastLoad As Date) As ProfilesRow
            Dim rowProfilesRow As ProfilesRow = CType(Me.NewRow,ProfilesRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowBySOS_Profiles(0), Profile, Profile_Path, Profile_Owner, Profile_IsAdmin, Profile_LastLoad}
            rowProfilesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProfilesRow)
            Return rowProfilesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_ProfileProfile(ByVal ID_Profile As String, ByVal Profile As String) As ProfilesRow
            Return CType(Me.Rows.Find(New Object() {ID_Profile, Profile}),ProfilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProfilesDataTable = CType(MyBase.Clone,ProfilesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProfilesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Profile = MyBase.Columns("ID_Profile")
            Me.columnProfile = MyBase.Columns("Profile")
            Me.columnProfile_Path = MyBase.Columns("Profile_Path")
            Me.columnProfile_Owner = MyBase.Columns("Profile_Owner")
            Me.columnProfile_IsAdmin = MyBase.Columns("Profile_IsAdmin")
            Me.columnProfile_LastLoad = MyBase.Columns("Profile_LastLoad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Profile = New Global.System.Data.DataColumn("ID_Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Profile)
            Me.columnProfile = New Global.System.Data.DataColumn("Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfile)
            Me.columnProfile_Path = New Global.System.Data.DataColumn("Profile_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfile_Path)
            Me.columnProfile_Owner = New Global.System.Data.DataColumn("Profile_Owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfile_Owner)
            Me.columnProfile_IsAdmin = New Global.System.Data.DataColumn("Profile_IsAdmin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfile_IsAdmin)
            Me.columnProfile_LastLoad = New Global.System.Data.DataColumn("Profile_LastLoad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfile_LastLoad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ProfilesKey1", New Global.System.Data.DataColumn() {Me.columnID_Profile, Me.columnProfile}, true))
            Me.columnID_Profile.AllowDBNull = false
            Me.columnID_Profile.MaxLength = 50
            Me.columnProfile.AllowDBNull = false
            Me.columnProfile.MaxLength = 50
            Me.columnProfile_Path.MaxLength = 150
            Me.columnProfile_Owner.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProfilesRow() As ProfilesRow
            Return CType(Me.NewRow,ProfilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProfilesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProfilesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProfilesRowChangedEvent) Is Nothing) Then
                RaiseEvent ProfilesRowChanged(Me, New ProfilesRowChangeEvent(CType(e.Row,ProfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProfilesRowChangingEvent) Is Nothing) Then
                RaiseEvent ProfilesRowChanging(Me, New ProfilesRowChangeEvent(CType(e.Row,ProfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProfilesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProfilesRowDeleted(Me, New ProfilesRowChangeEvent(CType(e.Row,ProfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProfilesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProfilesRowDeleting(Me, New ProfilesRowChangeEvent(CType(e.Row,ProfilesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProfilesRow(ByVal row As ProfilesRow)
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
            attribute2.FixedValue = "ProfilesDataTable"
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
    Partial Public Class StartupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Startup As Global.System.Data.DataColumn
        
        Private columnID_Profile As Global.System.Data.DataColumn
        
        Private columnStartup_ID As Global.System.Data.DataColumn
        
        Private columnStartup_Location As Global.System.Data.DataColumn
        
        Private columnStartup_Name As Global.System.Data.DataColumn
        
        Private columnStartup_Path As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Startup"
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
        Public ReadOnly Property ID_StartupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Startup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Profile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Startup_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Startup_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartup_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Startup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartup_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Startup_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartup_Path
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StartupRow
            Get
                Return CType(Me.Rows(index),StartupRow)
            End Get
        End Property
        
        Public Event StartupRowChanging As StartupRowChangeEventHandler
        
        Public Event StartupRowChanged As StartupRowChangeEventHandler
        
        Public Event StartupRowDeleting As StartupRowChangeEventHandler
        
        Public Event StartupRowDeleted As StartupRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStartupRow(ByVal row As StartupRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStartupRow(ByVal ID_Startup As String, ByVal ID_Profile As String, ByVal Startup_ID As Integer, ByVal Startup_Location As String, ByVal Startup_Name As String, ByVal Startup_Path As String) As StartupRow
            Dim rowStartupRow As StartupRow = CType(Me.NewRow,StartupRow)
            Dim columnValuesArray() As Object = New Object() {ID_Startup, ID_Profile, Startup_ID, Startup_Location, Startup_Name, Startup_Path}
            rowStartupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStartupRow)
            Return rowStartupRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_StartupID_ProfileStartup_ID(ByVal ID_Startup As String, ByVal ID_Profile As String, ByVal Startup_ID As Integer) As StartupRow
            Return CType(Me.Rows.Find(New Object() {ID_Startup, ID_Profile, Startup_ID}),StartupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StartupDataTable = CType(MyBase.Clone,StartupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StartupDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Startup = MyBase.Columns("ID_Startup")
            Me.columnID_Profile = MyBase.Columns("ID_Profile")
            Me.columnStartup_ID = MyBase.Columns("Startup_ID")
            Me.columnStartup_Location = MyBase.Columns("Startup_Location")
            Me.columnStartup_Name = MyBase.Columns("Startup_Name")
            Me.columnStartup_Path = MyBase.Columns("Startup_Path")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Startup = New Global.System.Data.DataColumn("ID_Startup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Startup)
            Me.columnID_Profile = New Global.System.Data.DataColumn("ID_Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Profile)
            Me.columnStartup_ID = New Global.System.Data.DataColumn("Startup_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartup_ID)
            Me.columnStartup_Location = New Global.System.Data.DataColumn("Startup_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartup_Location)
            Me.columnStartup_Name = New Global.System.Data.DataColumn("Startup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartup_Name)
            Me.columnStartup_Path = New Global.System.Data.DataColumn("Startup_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartup_Path)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("StartupKey2", New Global.System.Data.DataColumn() {Me.columnID_Startup, Me.columnID_Profile, Me.columnStartup_ID}, true))
            Me.columnID_Startup.AllowDBNull = false
            Me.columnID_Startup.MaxLength = 50
            Me.columnID_Profile.AllowDBNull = false
            Me.columnID_Profile.MaxLength = 50
            Me.columnStartup_ID.AllowDBNull = false
            Me.columnStartup_Location.MaxLength = 100
            Me.columnStartup_Name.MaxLength = 50
            Me.columnStartup_Path.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStartupRow() As StartupRow
            Return CType(Me.NewRow,StartupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StartupRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StartupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StartupRowChangedEvent) Is Nothing) Then
                RaiseEvent StartupRowChanged(Me, New StartupRowChangeEvent(CType(e.Row,StartupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StartupRowChangingEvent) Is Nothing) Then
                RaiseEvent StartupRowChanging(Me, New StartupRowChangeEvent(CType(e.Row,StartupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StartupRowDeletedEvent) Is Nothing) Then
                RaiseEvent StartupRowDeleted(Me, New StartupRowChangeEvent(CType(e.Row,StartupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StartupRowDeletingEvent) Is Nothing) Then
                RaiseEvent StartupRowDeleting(Me, New StartupRowChangeEvent(CType(e.Row,StartupRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStartupRow(ByVal row As StartupRow)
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
            attribute2.FixedValue = "StartupDataTable"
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
    Partial Public Class EmailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Email As Global.System.Data.DataColumn
        
        Private columnID_Profile As Global.System.Data.DataColumn
        
        Private columnEmail_ID As Global.System.Data.DataColumn
        
        Private columnEmail_ProfileName As Global.System.Data.DataColumn
        
        Private columnEmail_PST_Path As Global.System.Data.DataColumn
        
        Private columnEmail_PST_Size As Global.System.Data.DataColumn
        
        Private columnEmail_CachedMode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Email"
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
        Public ReadOnly Property ID_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Profile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_ProfileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_ProfileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_PST_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_PST_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_PST_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_PST_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_CachedModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_CachedMode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmailRow
            Get
                Return CType(Me.Rows(index),EmailRow)
            End Get
        End Property
        
        Public Event EmailRowChanging As EmailRowChangeEventHandler
        
        Public Event EmailRowChanged As EmailRowChangeEventHandler
        
        Public Event EmailRowDeleting As EmailRowChangeEventHandler
        
        Public Event EmailRowDeleted As EmailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmailRow(ByVal row As EmailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmailRow(ByVal ID_Email As String, ByVal ID_Profile As String, ByVal Email_ID As Integer, ByVal Email_ProfileName As String, ByVal Email_PST_Path As String, ByVal Email_PST_Size As Double, ByVal Email_CachedMode As Boolean) As EmailRow
            Dim rowEmailRow As EmailRow = CType(Me.NewRow,EmailRow)
            Dim columnValuesArray() As Object = New Object() {ID_Email, ID_Profile, Email_ID, Email_ProfileName, Email_PST_Path, Email_PST_Size, Email_CachedMode}
            rowEmailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmailRow)
            Return rowEmailRow
        End Function
    End Class
    
End Class
