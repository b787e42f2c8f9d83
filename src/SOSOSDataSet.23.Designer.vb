Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_EmailID_ProfileEmail_ID(ByVal ID_Email As String, ByVal ID_Profile As String, ByVal Email_ID As Integer) As EmailRow
            Return CType(Me.Rows.Find(New Object() {ID_Email, ID_Profile, Email_ID}),EmailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmailDataTable = CType(MyBase.Clone,EmailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Email = MyBase.Columns("ID_Email")
            Me.columnID_Profile = MyBase.Columns("ID_Profile")
            Me.columnEmail_ID = MyBase.Columns("Email_ID")
            Me.columnEmail_ProfileName = MyBase.Columns("Email_ProfileName")
            Me.columnEmail_PST_Path = MyBase.Columns("Email_PST_Path")
            Me.columnEmail_PST_Size = MyBase.Columns("Email_PST_Size")
            Me.columnEmail_CachedMode = MyBase.Columns("Email_CachedMode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Email = New Global.System.Data.DataColumn("ID_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Email)
            Me.columnID_Profile = New Global.System.Data.DataColumn("ID_Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Profile)
            Me.columnEmail_ID = New Global.System.Data.DataColumn("Email_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_ID)
            Me.columnEmail_ProfileName = New Global.System.Data.DataColumn("Email_ProfileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_ProfileName)
            Me.columnEmail_PST_Path = New Global.System.Data.DataColumn("Email_PST_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_PST_Path)
            Me.columnEmail_PST_Size = New Global.System.Data.DataColumn("Email_PST_Size", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_PST_Size)
            Me.columnEmail_CachedMode = New Global.System.Data.DataColumn("Email_CachedMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_CachedMode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("EmailKey1", New Global.System.Data.DataColumn() {Me.columnID_Email, Me.columnID_Profile, Me.columnEmail_ID}, true))
            Me.columnID_Email.AllowDBNull = false
            Me.columnID_Email.MaxLength = 50
            Me.columnID_Profile.AllowDBNull = false
            Me.columnID_Profile.MaxLength = 50
            Me.columnEmail_ID.AllowDBNull = false
            Me.columnEmail_ProfileName.MaxLength = 100
            Me.columnEmail_PST_Path.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmailRow() As EmailRow
            Return CType(Me.NewRow,EmailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmailRowChangedEvent) Is Nothing) Then
                RaiseEvent EmailRowChanged(Me, New EmailRowChangeEvent(CType(e.Row,EmailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmailRowChangingEvent) Is Nothing) Then
                RaiseEvent EmailRowChanging(Me, New EmailRowChangeEvent(CType(e.Row,EmailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmailRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmailRowDeleted(Me, New EmailRowChangeEvent(CType(e.Row,EmailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmailRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmailRowDeleting(Me, New EmailRowChangeEvent(CType(e.Row,EmailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmailRow(ByVal row As EmailRow)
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
            attribute2.FixedValue = "EmailDataTable"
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
    Public Class MappedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Mapped As Global.System.Data.DataColumn
        
        Private columnID_Profile As Global.System.Data.DataColumn
        
        Private columnMapped As Global.System.Data.DataColumn
        
        Private columnMapped_Path As Global.System.Data.DataColumn
        
        Private columnMapped_Type As Global.System.Data.DataColumn
        
        Private columnMapped_Provider As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mapped"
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
        Public ReadOnly Property ID_MappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Mapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Profile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mapped_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapped_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mapped_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapped_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mapped_ProviderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapped_Provider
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MappedRow
            Get
                Return CType(Me.Rows(index),MappedRow)
            End Get
        End Property
        
        Public Event MappedRowChanging As MappedRowChangeEventHandler
        
        Public Event MappedRowChanged As MappedRowChangeEventHandler
        
        Public Event MappedRowDeleting As MappedRowChangeEventHandler
        
        Public Event MappedRowDeleted As MappedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMappedRow(ByVal row As MappedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMappedRow(ByVal ID_Mapped As String, ByVal ID_Profile As String, ByVal Mapped As String, ByVal Mapped_Path As String, ByVal Mapped_Type As String, ByVal Mapped_Provider As String) As MappedRow
            Dim rowMappedRow As MappedRow = CType(Me.NewRow,MappedRow)
            rowMappedRow.ItemArray = New Object() {ID_Mapped, ID_Profile, Mapped, Mapped_Path, Mapped_Type, Mapped_Provider}
            Me.Rows.Add(rowMappedRow)
            Return rowMappedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_MappedID_ProfileMapped(ByVal ID_Mapped As String, ByVal ID_Profile As String, ByVal Mapped As String) As MappedRow
            Return CType(Me.Rows.Find(New Object() {ID_Mapped, ID_Profile, Mapped}),MappedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MappedDataTable = CType(MyBase.Clone,MappedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MappedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Mapped = MyBase.Columns("ID_Mapped")
            Me.columnID_Profile = MyBase.Columns("ID_Profile")
            Me.columnMapped = MyBase.Columns("Mapped")
            Me.columnMapped_Path = MyBase.Columns("Mapped_Path")
            Me.columnMapped_Type = MyBase.Columns("Mapped_Type")
            Me.columnMapped_Provider = MyBase.Columns("Mapped_Provider")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Mapped = New Global.System.Data.DataColumn("ID_Mapped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Mapped)
            Me.columnID_Profile = New Global.System.Data.DataColumn("ID_Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Profile)
            Me.columnMapped = New Global.System.Data.DataColumn("Mapped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapped)
            Me.columnMapped_Path = New Global.System.Data.DataColumn("Mapped_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapped_Path)
            Me.columnMapped_Type = New Global.System.Data.DataColumn("Mapped_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapped_Type)
            Me.columnMapped_Provider = New Global.System.Data.DataColumn("Mapped_Provider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapped_Provider)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Mapped1Key1", New Global.System.Data.DataColumn() {Me.columnID_Mapped, Me.columnID_Profile, Me.columnMapped}, true))
            Me.columnID_Mapped.AllowDBNull = false
            Me.columnID_Mapped.MaxLength = 50
            Me.columnID_Profile.AllowDBNull = false
            Me.columnID_Profile.MaxLength = 50
            Me.columnMapped.AllowDBNull = false
            Me.columnMapped.MaxLength = 100
            Me.columnMapped_Path.MaxLength = 150
            Me.columnMapped_Type.MaxLength = 50
            Me.columnMapped_Provider.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMappedRow() As MappedRow
            Return CType(Me.NewRow,MappedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MappedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MappedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MappedRowChangedEvent) Is Nothing) Then
                RaiseEvent MappedRowChanged(Me, New MappedRowChangeEvent(CType(e.Row,MappedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MappedRowChangingEvent) Is Nothing) Then
                RaiseEvent MappedRowChanging(Me, New MappedRowChangeEvent(CType(e.Row,MappedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MappedRowDeletedEvent) Is Nothing) Then
                RaiseEvent MappedRowDeleted(Me, New MappedRowChangeEvent(CType(e.Row,MappedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MappedRowDeletingEvent) Is Nothing) Then
                RaiseEvent MappedRowDeleting(Me, New MappedRowChangeEvent(CType(e.Row,MappedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMappedRow(ByVal row As MappedRow)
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
            attribute2.FixedValue = "MappedDataTable"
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
    Partial Public Class DesktopDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Desktop"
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
        Public ReadOnly Property ID_DesktopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Desktop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Profile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desktop_WallpaperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesktop_Wallpaper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desktop_ScreenSaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesktop_ScreenSaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desktop_SS_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesktop_SS_Active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desktop_SS_TimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesktop_SS_Timeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desktop_SS_IsSecureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesktop_SS_IsSecure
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DesktopRow
            Get
                Return CType(Me.Rows(index),DesktopRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDesktopRow(ByVal row As DesktopRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDesktopRow(ByVal ID_Desktop As String, ByVal ID_Profile As String, ByVal Desktop_Wallpaper As String, ByVal Desktop_ScreenSaver As String, ByVal Desktop_SS_Active As Boolean, ByVal Desktop_SS_Timeout As Integer, ByVal Desktop_SS_IsSecure As Boolean) As DesktopRow
            Dim rowDesktopRow As DesktopRow = CType(Me.NewRow,DesktopRow)
            rowDesktopRow.ItemArray = New Object() {ID_Desktop, ID_Profile, Desktop_Wallpaper, Desktop_ScreenSaver, Desktop_SS_Active, Desktop_SS_Timeout, Desktop_SS_IsSecure}
            Me.Rows.Add(rowDesktopRow)
            Return rowDesktopRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_DesktopID_Profile(ByVal ID_Desktop As String, ByVal ID_Profile As String) As DesktopRow
            Return CType(Me.Rows.Find(New Object() {ID_Desktop, ID_Profile}),DesktopRow)
        End Function
        
    End Class
    
    
End Class
