Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DesktopDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Desktop As Global.System.Data.DataColumn
        
        Private columnID_Profile As Global.System.Data.DataColumn
        
        Private columnDesktop_Wallpaper As Global.System.Data.DataColumn
        
        Private columnDesktop_ScreenSaver As Global.System.Data.DataColumn
        
        Private columnDesktop_SS_Active As Global.System.Data.DataColumn
        
        Private columnDesktop_SS_Timeout As Global.System.Data.DataColumn
        
        Private columnDesktop_SS_IsSecure As Global.System.Data.DataColumn
        
        Public Event DesktopRowChanging As DesktopRowChangeEventHandler
        
        Public Event DesktopRowChanged As DesktopRowChangeEventHandler
        
        Public Event DesktopRowDeleting As DesktopRowChangeEventHandler
        
        Public Event DesktopRowDeleted As DesktopRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DesktopDataTable = CType(MyBase.Clone, DesktopDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DesktopDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Desktop = MyBase.Columns("ID_Desktop")
            Me.columnID_Profile = MyBase.Columns("ID_Profile")
            Me.columnDesktop_Wallpaper = MyBase.Columns("Desktop_Wallpaper")
            Me.columnDesktop_ScreenSaver = MyBase.Columns("Desktop_ScreenSaver")
            Me.columnDesktop_SS_Active = MyBase.Columns("Desktop_SS_Active")
            Me.columnDesktop_SS_Timeout = MyBase.Columns("Desktop_SS_Timeout")
            Me.columnDesktop_SS_IsSecure = MyBase.Columns("Desktop_SS_IsSecure")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Desktop = New Global.System.Data.DataColumn("ID_Desktop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Desktop)
            Me.columnID_Profile = New Global.System.Data.DataColumn("ID_Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Profile)
            Me.columnDesktop_Wallpaper = New Global.System.Data.DataColumn("Desktop_Wallpaper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesktop_Wallpaper)
            Me.columnDesktop_ScreenSaver = New Global.System.Data.DataColumn("Desktop_ScreenSaver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesktop_ScreenSaver)
            Me.columnDesktop_SS_Active = New Global.System.Data.DataColumn("Desktop_SS_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesktop_SS_Active)
            Me.columnDesktop_SS_Timeout = New Global.System.Data.DataColumn("Desktop_SS_Timeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesktop_SS_Timeout)
            Me.columnDesktop_SS_IsSecure = New Global.System.Data.DataColumn("Desktop_SS_IsSecure", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesktop_SS_IsSecure)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DesktopKey1", New Global.System.Data.DataColumn() {Me.columnID_Desktop, Me.columnID_Profile}, true))
            Me.columnID_Desktop.AllowDBNull = false
            Me.columnID_Desktop.MaxLength = 50
            Me.columnID_Profile.AllowDBNull = false
            Me.columnID_Profile.MaxLength = 50
            Me.columnDesktop_Wallpaper.MaxLength = 150
            Me.columnDesktop_ScreenSaver.MaxLength = 150
            Me.columnDesktop_SS_Active.AllowDBNull = false
            Me.columnDesktop_SS_IsSecure.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDesktopRow() As DesktopRow
            Return CType(Me.NewRow,DesktopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DesktopRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DesktopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DesktopRowChangedEvent) Is Nothing) Then
                RaiseEvent DesktopRowChanged(Me, New DesktopRowChangeEvent(CType(e.Row,DesktopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DesktopRowChangingEvent) Is Nothing) Then
                RaiseEvent DesktopRowChanging(Me, New DesktopRowChangeEvent(CType(e.Row,DesktopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DesktopRowDeletedEvent) Is Nothing) Then
                RaiseEvent DesktopRowDeleted(Me, New DesktopRowChangeEvent(CType(e.Row,DesktopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DesktopRowDeletingEvent) Is Nothing) Then
                RaiseEvent DesktopRowDeleting(Me, New DesktopRowChangeEvent(CType(e.Row,DesktopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDesktopRow(ByVal row As DesktopRow)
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
            attribute2.FixedValue = "DesktopDataTable"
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
    Public Class InternetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Internet As Global.System.Data.DataColumn
        
        Private columnID_Profile As Global.System.Data.DataColumn
        
        Private columnInternet_CacheSize As Global.System.Data.DataColumn
        
        Private columnInternet_ProxyEnabled As Global.System.Data.DataColumn
        
        Private columnInternet_ProxyServers As Global.System.Data.DataColumn
        
        Private columnInternet_ProxyExceptions As Global.System.Data.DataColumn
        
        Private columnInternet_ProxyBypassLocal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Internet"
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
        Public ReadOnly Property ID_InternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Internet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Profile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet_CacheSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_CacheSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet_ProxyEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_ProxyEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet_ProxyServersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_ProxyServers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet_ProxyExceptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_ProxyExceptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Internet_ProxyBypassLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_ProxyBypassLocal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InternetRow
            Get
                Return CType(Me.Rows(index),InternetRow)
            End Get
        End Property
        
        Public Event InternetRowChanging As InternetRowChangeEventHandler
        
        Public Event InternetRowChanged As InternetRowChangeEventHandler
        
        Public Event InternetRowDeleting As InternetRowChangeEventHandler
        
        Public Event InternetRowDeleted As InternetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInternetRow(ByVal row As InternetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInternetRow(ByVal ID_Internet As String, ByVal ID_Profile As String, ByVal Internet_CacheSize As Integer, ByVal Internet_ProxyEnabled As Boolean, ByVal Internet_ProxyServers As String, ByVal Internet_ProxyExceptions As String, ByVal Internet_ProxyBypassLocal As Boolean) As InternetRow
            Dim rowInternetRow As InternetRow = CType(Me.NewRow,InternetRow)
            Dim columnValuesArray() As Object = New Object() {ID_Internet, ID_Profile, Internet_CacheSize, Internet_ProxyEnabled, Internet_ProxyServers, Internet_ProxyExceptions, Internet_ProxyBypassLocal}
            rowInternetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInternetRow)
            Return rowInternetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_InternetID_Profile(ByVal ID_Internet As String, ByVal ID_Profile As String) As InternetRow
            Return CType(Me.Rows.Find(New Object() {ID_Internet, ID_Profile}),InternetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InternetDataTable = CType(MyBase.Clone, InternetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InternetDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Internet = MyBase.Columns("ID_Internet")
            Me.columnID_Profile = MyBase.Columns("ID_Profile")
            Me.columnInternet_CacheSize = MyBase.Columns("Internet_CacheSize")
            Me.columnInternet_ProxyEnabled = MyBase.Columns("Internet_ProxyEnabled")
            Me.columnInternet_ProxyServers = MyBase.Columns("Internet_ProxyServers")
            Me.columnInternet_ProxyExceptions = MyBase.Columns("Internet_ProxyExceptions")
            Me.columnInternet_ProxyBypassLocal = MyBase.Columns("Internet_ProxyBypassLocal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Internet = New Global.System.Data.DataColumn("ID_Internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Internet)
            Me.columnID_Profile = New Global.System.Data.DataColumn("ID_Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Profile)
            Me.columnInternet_CacheSize = New Global.System.Data.DataColumn("Internet_CacheSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_CacheSize)
            Me.columnInternet_ProxyEnabled = New Global.System.Data.DataColumn("Internet_ProxyEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_ProxyEnabled)
            Me.columnInternet_ProxyServers = New Global.System.Data.DataColumn("Internet_ProxyServers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_ProxyServers)
            Me.columnInternet_ProxyExceptions = New Global.System.Data.DataColumn("Internet_ProxyExceptions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_ProxyExceptions)
            Me.columnInternet_ProxyBypassLocal = New Global.System.Data.DataColumn("Internet_ProxyBypassLocal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_ProxyBypassLocal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("InternetExplorerKey1", New Global.System.Data.DataColumn() {Me.columnID_Internet, Me.columnID_Profile}, true))
            Me.columnID_Internet.AllowDBNull = false
            Me.columnID_Internet.MaxLength = 50
            Me.columnID_Profile.AllowDBNull = false
            Me.columnID_Profile.MaxLength = 50
            Me.columnInternet_ProxyEnabled.AllowDBNull = false
            Me.columnInternet_ProxyServers.MaxLength = 150
            Me.columnInternet_ProxyExceptions.MaxLength = 150
            Me.columnInternet_ProxyBypassLocal.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInternetRow() As InternetRow
            Return CType(Me.NewRow,InternetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InternetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InternetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InternetRowChangedEvent) Is Nothing) Then
                RaiseEvent InternetRowChanged(Me, New InternetRowChangeEvent(CType(e.Row,InternetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InternetRowChangingEvent) Is Nothing) Then
                RaiseEvent InternetRowChanging(Me, New InternetRowChangeEvent(CType(e.Row,InternetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InternetRowDeletedEvent) Is Nothing) Then
                RaiseEvent InternetRowDeleted(Me, New InternetRowChangeEvent(CType(e.Row,InternetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InternetRowDeletingEvent) Is Nothing) Then
                RaiseEvent InternetRowDeleting(Me, New InternetRowChangeEvent(CType(e.Row,InternetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInternetRow(ByVal row As InternetRow)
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
            attribute2.FixedValue = "InternetDataTable"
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
    Partial Public Class EventLogSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_EventSettings As Global.System.Data.DataColumn
        
        Private columnEventSettings_Logfile As Global.System.Data.DataColumn
        
        Private columnEventSettings_CurrentSize As Global.System.Data.DataColumn
        
        Private columnEventSettings_MaxSize As Global.System.Data.DataColumn
        
        Private columnEventSettings_Retension As Global.System.Data.DataColumn
        
        Private columnEventSettings_NumEntries As Global.System.Data.DataColumn
        
        Private columnEventSettings_OldestEntry As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EventLogSettings"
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
        Public ReadOnly Property ID_EventSettingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_EventSettings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventSettings_LogfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSettings_Logfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventSettings_CurrentSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSettings_CurrentSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventSettings_MaxSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSettings_MaxSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventSettings_RetensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSettings_Retension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventSettings_NumEntriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSettings_NumEntries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventSettings_OldestEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventSettings_OldestEntry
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EventLogSettingsRow
            Get
                Return CType(Me.Rows(index),EventLogSettingsRow)
            End Get
        End Property
        
        Public Event EventLogSettingsRowChanging As EventLogSettingsRowChangeEventHandler
        
        Public Event EventLogSettingsRowChanged As EventLogSettingsRowChangeEventHandler
        
        Public Event EventLogSettingsRowDeleting As EventLogSettingsRowChangeEventHandler
        
        Public Event EventLogSettingsRowDeleted As EventLogSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEventLogSettingsRow(ByVal row As EventLogSettingsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
