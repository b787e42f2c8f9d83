Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SharesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Share As Global.System.Data.DataColumn
        
        Private columnShare_Desc As Global.System.Data.DataColumn
        
        Private columnShare_Path As Global.System.Data.DataColumn
        
        Private columnShare_Type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Shares"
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
        Public ReadOnly Property ID_ShareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Share
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Share_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShare_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Share_PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShare_Path
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Share_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShare_Type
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SharesRow
            Get
                Return CType(Me.Rows(index),SharesRow)
            End Get
        End Property
        
        Public Event SharesRowChanging As SharesRowChangeEventHandler
        
        Public Event SharesRowChanged As SharesRowChangeEventHandler
        
        Public Event SharesRowDeleting As SharesRowChangeEventHandler
        
        Public Event SharesRowDeleted As SharesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSharesRow(ByVal row As SharesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSharesRow(ByVal parentSOSRowByShares_FK00 As SOSRow, ByVal Share_Desc As String, ByVal Share_Path As String, ByVal Share_Type As String) As SharesRow
            Dim rowSharesRow As SharesRow = CType(Me.NewRow,SharesRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowByShares_FK00(0), Share_Desc, Share_Path, Share_Type}
            rowSharesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSharesRow)
            Return rowSharesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_ShareShare_Desc(ByVal ID_Share As String, ByVal Share_Desc As String) As SharesRow
            Return CType(Me.Rows.Find(New Object() {ID_Share, Share_Desc}),SharesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SharesDataTable = CType(MyBase.Clone,SharesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SharesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Share = MyBase.Columns("ID_Share")
            Me.columnShare_Desc = MyBase.Columns("Share_Desc")
            Me.columnShare_Path = MyBase.Columns("Share_Path")
            Me.columnShare_Type = MyBase.Columns("Share_Type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Share = New Global.System.Data.DataColumn("ID_Share", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Share)
            Me.columnShare_Desc = New Global.System.Data.DataColumn("Share_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShare_Desc)
            Me.columnShare_Path = New Global.System.Data.DataColumn("Share_Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShare_Path)
            Me.columnShare_Type = New Global.System.Data.DataColumn("Share_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShare_Type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Share, Me.columnShare_Desc}, true))
            Me.columnID_Share.AllowDBNull = false
            Me.columnID_Share.MaxLength = 50
            Me.columnShare_Desc.AllowDBNull = false
            Me.columnShare_Desc.MaxLength = 100
            Me.columnShare_Path.MaxLength = 255
            Me.columnShare_Type.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSharesRow() As SharesRow
            Return CType(Me.NewRow,SharesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SharesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SharesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SharesRowChangedEvent) Is Nothing) Then
                RaiseEvent SharesRowChanged(Me, New SharesRowChangeEvent(CType(e.Row,SharesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SharesRowChangingEvent) Is Nothing) Then
                RaiseEvent SharesRowChanging(Me, New SharesRowChangeEvent(CType(e.Row,SharesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SharesRowDeletedEvent) Is Nothing) Then
                RaiseEvent SharesRowDeleted(Me, New SharesRowChangeEvent(CType(e.Row,SharesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SharesRowDeletingEvent) Is Nothing) Then
                RaiseEvent SharesRowDeleting(Me, New SharesRowChangeEvent(CType(e.Row,SharesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSharesRow(ByVal row As SharesRow)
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
            attribute2.FixedValue = "SharesDataTable"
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
    Partial Public Class SoftwareDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Software As Global.System.Data.DataColumn
        
        Private columnSoftware As Global.System.Data.DataColumn
        
        Private columnSoftware_Vendor As Global.System.Data.DataColumn
        
        Private columnSoftware_Version As Global.System.Data.DataColumn
        
        Private columnSoftware_InstallDate As Global.System.Data.DataColumn
        
        Private columnSoftware_InstallSrc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Software"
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
        Public ReadOnly Property ID_SoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Software
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Software_VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware_Vendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Software_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware_Version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Software_InstallDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware_InstallDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Software_InstallSrcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware_InstallSrc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SoftwareRow
            Get
                Return CType(Me.Rows(index),SoftwareRow)
            End Get
        End Property
        
        Public Event SoftwareRowChanging As SoftwareRowChangeEventHandler
        
        Public Event SoftwareRowChanged As SoftwareRowChangeEventHandler
        
        Public Event SoftwareRowDeleting As SoftwareRowChangeEventHandler
        
        Public Event SoftwareRowDeleted As SoftwareRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSoftwareRow(ByVal row As SoftwareRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSoftwareRow(ByVal parentSOSRowBySoftware_FK00 As SOSRow, ByVal Software As String, ByVal Software_Vendor As String, ByVal Software_Version As String, ByVal Software_InstallDate As Date, ByVal Software_InstallSrc As String) As SoftwareRow
            Dim rowSoftwareRow As SoftwareRow = CType(Me.NewRow,SoftwareRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowBySoftware_FK00(0), Software, Software_Vendor, Software_Version, Software_InstallDate, Software_InstallSrc}
            rowSoftwareRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSoftwareRow)
            Return rowSoftwareRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_SoftwareSoftware(ByVal ID_Software As String, ByVal Software As String) As SoftwareRow
            Return CType(Me.Rows.Find(New Object() {ID_Software, Software}),SoftwareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SoftwareDataTable = CType(MyBase.Clone,SoftwareDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SoftwareDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Software = MyBase.Columns("ID_Software")
            Me.columnSoftware = MyBase.Columns("Software")
            Me.columnSoftware_Vendor = MyBase.Columns("Software_Vendor")
            Me.columnSoftware_Version = MyBase.Columns("Software_Version")
            Me.columnSoftware_InstallDate = MyBase.Columns("Software_InstallDate")
            Me.columnSoftware_InstallSrc = MyBase.Columns("Software_InstallSrc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Software = New Global.System.Data.DataColumn("ID_Software", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Software)
            Me.columnSoftware = New Global.System.Data.DataColumn("Software", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware)
            Me.columnSoftware_Vendor = New Global.System.Data.DataColumn("Software_Vendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware_Vendor)
            Me.columnSoftware_Version = New Global.System.Data.DataColumn("Software_Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware_Version)
            Me.columnSoftware_InstallDate = New Global.System.Data.DataColumn("Software_InstallDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware_InstallDate)
            Me.columnSoftware_InstallSrc = New Global.System.Data.DataColumn("Software_InstallSrc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware_InstallSrc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Software, Me.columnSoftware}, true))
            Me.columnID_Software.AllowDBNull = false
            Me.columnID_Software.MaxLength = 50
            Me.columnSoftware.AllowDBNull = false
            Me.columnSoftware.MaxLength = 100
            Me.columnSoftware_Vendor.MaxLength = 50
            Me.columnSoftware_Version.MaxLength = 50
            Me.columnSoftware_InstallSrc.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSoftwareRow() As SoftwareRow
            Return CType(Me.NewRow,SoftwareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SoftwareRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SoftwareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SoftwareRowChangedEvent) Is Nothing) Then
                RaiseEvent SoftwareRowChanged(Me, New SoftwareRowChangeEvent(CType(e.Row,SoftwareRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SoftwareRowChangingEvent) Is Nothing) Then
                RaiseEvent SoftwareRowChanging(Me, New SoftwareRowChangeEvent(CType(e.Row,SoftwareRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SoftwareRowDeletedEvent) Is Nothing) Then
                RaiseEvent SoftwareRowDeleted(Me, New SoftwareRowChangeEvent(CType(e.Row,SoftwareRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SoftwareRowDeletingEvent) Is Nothing) Then
                RaiseEvent SoftwareRowDeleting(Me, New SoftwareRowChangeEvent(CType(e.Row,SoftwareRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSoftwareRow(ByVal row As SoftwareRow)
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
            attribute2.FixedValue = "SoftwareDataTable"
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
    Partial Public Class SOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPC_Name As Global.System.Data.DataColumn
        
        Private columnPC_Domain As Global.System.Data.DataColumn
        
        Private columnPC_Model As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnIsAdmin As Global.System.Data.DataColumn
        
        Private columnRecordType As Global.System.Data.DataColumn
        
        Private columnPC_Comment As Global.System.Data.DataColumn
        
        Private columnCurrentDate As Global.System.Data.DataColumn
        
        Private columnIP_Address As Global.System.Data.DataColumn
        
        Private columnMAC_Address As Global.System.Data.DataColumn
        
        Private columnNetCard As Global.System.Data.DataColumn
        
        Private columnDHCP As Global.System.Data.DataColumn
        
        Private columnNet_Services As Global.System.Data.DataColumn
        
        Private columnOS As Global.System.Data.DataColumn
        
        Private columnOS_Build As Global.System.Data.DataColumn
        
        Private columnCPU_Type As Global.System.Data.DataColumn
        
        Private columnCPU_Speed As Global.System.Data.DataColumn
        
        Private columnCPU_Count As Global.System.Data.DataColumn
        
        Private columnMemory As Global.System.Data.DataColumn
        
        Private columnDisk_Size As Global.System.Data.DataColumn
        
        Private columnDisk_Free As Global.System.Data.DataColumn
        
        Private columnDisk_Count As Global.System.Data.DataColumn
        
        Private columnCDROM As Global.System.Data.DataColumn
        
        Private columnSoundCard As Global.System.Data.DataColumn
        
        Private columnModem As Global.System.Data.DataColumn
        
        Private columnPCMCIA As Global.System.Data.DataColumn
        
        Private columnSCSI As Global.System.Data.DataColumn
        
        Private columnUSB As Global.System.Data.DataColumn
        
        Private columnSmartCard As Global.System.Data.DataColumn
        
        Private columnPrinter As Global.System.Data.DataColumn
        
        Private columnInstall_Rev As Global.System.Data.DataColumn
        
        Private columnInstall_Date As Global.System.Data.DataColumn
        
        Private columnMSOffice_Version As Global.System.Data.DataColumn
        
        Private columnIE_Version As Global.System.Data.DataColumn
        
        Private columnVirus_Version As Global.System.Data.DataColumn
        
        Private columnVirus_Defs As Global.System.Data.DataColumn
        
        Private columnVirus_Scan As Global.System.Data.DataColumn
        
        Private columnAutoUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOS"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_DomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Domain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Model
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsAdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAdmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IP_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAC_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAC_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DHCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDHCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Net_ServicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OS_BuildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOS_Build
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPU_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPU_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPU_SpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPU_Speed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPU_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPU_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Disk_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisk_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Disk_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisk_Free
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Disk_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisk_Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CDROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoundCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoundCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCMCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCMCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmartCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Install_RevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstall_Rev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Install_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstall_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSOffice_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSOffice_Version
            End Get
        End Property
        
    End Class
    
End Class
