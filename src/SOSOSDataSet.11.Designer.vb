Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonitorDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MonitorRowChangingEvent) Is Nothing) Then
                RaiseEvent MonitorRowChanging(Me, New MonitorRowChangeEvent(CType(e.Row,MonitorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MonitorRowDeletedEvent) Is Nothing) Then
                RaiseEvent MonitorRowDeleted(Me, New MonitorRowChangeEvent(CType(e.Row,MonitorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MonitorRowDeletingEvent) Is Nothing) Then
                RaiseEvent MonitorRowDeleting(Me, New MonitorRowChangeEvent(CType(e.Row,MonitorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMonitorRow(ByVal row As MonitorRow)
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
            attribute2.FixedValue = "MonitorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MotherboardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Motherboard As Global.System.Data.DataColumn
        
        Private columnMotherboard As Global.System.Data.DataColumn
        
        Private columnMotherboard_Model As Global.System.Data.DataColumn
        
        Private columnMotherboard_SerialNumber As Global.System.Data.DataColumn
        
        Private columnMotherboard_Version As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Motherboard"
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
        Public ReadOnly Property ID_MotherboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Motherboard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MotherboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotherboard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Motherboard_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotherboard_Model
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Motherboard_SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotherboard_SerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Motherboard_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotherboard_Version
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MotherboardRow
            Get
                Return CType(Me.Rows(index),MotherboardRow)
            End Get
        End Property
        
        Public Event MotherboardRowChanging As MotherboardRowChangeEventHandler
        
        Public Event MotherboardRowChanged As MotherboardRowChangeEventHandler
        
        Public Event MotherboardRowDeleting As MotherboardRowChangeEventHandler
        
        Public Event MotherboardRowDeleted As MotherboardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMotherboardRow(ByVal row As MotherboardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMotherboardRow(ByVal parentSOSRowByMotherboard_FK00 As SOSRow, ByVal Motherboard As String, ByVal Motherboard_Model As String, ByVal Motherboard_SerialNumber As String, ByVal Motherboard_Version As String) As MotherboardRow
            Dim rowMotherboardRow As MotherboardRow = CType(Me.NewRow,MotherboardRow)
            rowMotherboardRow.ItemArray = New Object() {parentSOSRowByMotherboard_FK00(0), Motherboard, Motherboard_Model, Motherboard_SerialNumber, Motherboard_Version}
            Me.Rows.Add(rowMotherboardRow)
            Return rowMotherboardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Motherboard(ByVal ID_Motherboard As String) As MotherboardRow
            Return CType(Me.Rows.Find(New Object() {ID_Motherboard}),MotherboardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MotherboardDataTable = CType(MyBase.Clone,MotherboardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MotherboardDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Motherboard = MyBase.Columns("ID_Motherboard")
            Me.columnMotherboard = MyBase.Columns("Motherboard")
            Me.columnMotherboard_Model = MyBase.Columns("Motherboard_Model")
            Me.columnMotherboard_SerialNumber = MyBase.Columns("Motherboard_SerialNumber")
            Me.columnMotherboard_Version = MyBase.Columns("Motherboard_Version")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Motherboard = New Global.System.Data.DataColumn("ID_Motherboard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Motherboard)
            Me.columnMotherboard = New Global.System.Data.DataColumn("Motherboard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotherboard)
            Me.columnMotherboard_Model = New Global.System.Data.DataColumn("Motherboard_Model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotherboard_Model)
            Me.columnMotherboard_SerialNumber = New Global.System.Data.DataColumn("Motherboard_SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotherboard_SerialNumber)
            Me.columnMotherboard_Version = New Global.System.Data.DataColumn("Motherboard_Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotherboard_Version)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Motherboard}, true))
            Me.columnID_Motherboard.AllowDBNull = false
            Me.columnID_Motherboard.Unique = true
            Me.columnID_Motherboard.MaxLength = 50
            Me.columnMotherboard.MaxLength = 100
            Me.columnMotherboard_Model.MaxLength = 100
            Me.columnMotherboard_SerialNumber.MaxLength = 50
            Me.columnMotherboard_Version.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMotherboardRow() As MotherboardRow
            Return CType(Me.NewRow,MotherboardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MotherboardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MotherboardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MotherboardRowChangedEvent) Is Nothing) Then
                RaiseEvent MotherboardRowChanged(Me, New MotherboardRowChangeEvent(CType(e.Row,MotherboardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MotherboardRowChangingEvent) Is Nothing) Then
                RaiseEvent MotherboardRowChanging(Me, New MotherboardRowChangeEvent(CType(e.Row,MotherboardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MotherboardRowDeletedEvent) Is Nothing) Then
                RaiseEvent MotherboardRowDeleted(Me, New MotherboardRowChangeEvent(CType(e.Row,MotherboardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MotherboardRowDeletingEvent) Is Nothing) Then
                RaiseEvent MotherboardRowDeleting(Me, New MotherboardRowChangeEvent(CType(e.Row,MotherboardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMotherboardRow(ByVal row As MotherboardRow)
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
            attribute2.FixedValue = "MotherboardDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MouseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Mouse As Global.System.Data.DataColumn
        
        Private columnMouse_ID As Global.System.Data.DataColumn
        
        Private columnMouse As Global.System.Data.DataColumn
        
        Private columnMouse_Type As Global.System.Data.DataColumn
        
        Private columnMouse_Buttons As Global.System.Data.DataColumn
        
        Private columnMouse_Port As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Mouse"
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
        Public ReadOnly Property ID_MouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Mouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mouse_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouse_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mouse_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouse_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mouse_ButtonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouse_Buttons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mouse_PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouse_Port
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MouseRow
            Get
                Return CType(Me.Rows(index),MouseRow)
            End Get
        End Property
        
        Public Event MouseRowChanging As MouseRowChangeEventHandler
        
        Public Event MouseRowChanged As MouseRowChangeEventHandler
        
        Public Event MouseRowDeleting As MouseRowChangeEventHandler
        
        Public Event MouseRowDeleted As MouseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMouseRow(ByVal row As MouseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMouseRow(ByVal parentSOSRowByMouse_FK00 As SOSRow, ByVal Mouse_ID As Integer, ByVal Mouse As String, ByVal Mouse_Type As String, ByVal Mouse_Buttons As Integer, ByVal Mouse_Port As String) As MouseRow
            Dim rowMouseRow As MouseRow = CType(Me.NewRow,MouseRow)
            rowMouseRow.ItemArray = New Object() {parentSOSRowByMouse_FK00(0), Mouse_ID, Mouse, Mouse_Type, Mouse_Buttons, Mouse_Port}
            Me.Rows.Add(rowMouseRow)
            Return rowMouseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_MouseMouse_ID(ByVal ID_Mouse As String, ByVal Mouse_ID As Integer) As MouseRow
            Return CType(Me.Rows.Find(New Object() {ID_Mouse, Mouse_ID}),MouseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MouseDataTable = CType(MyBase.Clone,MouseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MouseDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Mouse = MyBase.Columns("ID_Mouse")
            Me.columnMouse_ID = MyBase.Columns("Mouse_ID")
            Me.columnMouse = MyBase.Columns("Mouse")
            Me.columnMouse_Type = MyBase.Columns("Mouse_Type")
            Me.columnMouse_Buttons = MyBase.Columns("Mouse_Buttons")
            Me.columnMouse_Port = MyBase.Columns("Mouse_Port")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Mouse = New Global.System.Data.DataColumn("ID_Mouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Mouse)
            Me.columnMouse_ID = New Global.System.Data.DataColumn("Mouse_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouse_ID)
            Me.columnMouse = New Global.System.Data.DataColumn("Mouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouse)
            Me.columnMouse_Type = New Global.System.Data.DataColumn("Mouse_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouse_Type)
            Me.columnMouse_Buttons = New Global.System.Data.DataColumn("Mouse_Buttons", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouse_Buttons)
            Me.columnMouse_Port = New Global.System.Data.DataColumn("Mouse_Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouse_Port)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Mouse, Me.columnMouse_ID}, true))
            Me.columnID_Mouse.AllowDBNull = false
            Me.columnID_Mouse.MaxLength = 50
            Me.columnMouse_ID.AllowDBNull = false
            Me.columnMouse.MaxLength = 100
            Me.columnMouse_Type.MaxLength = 50
            Me.columnMouse_Port.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMouseRow() As MouseRow
            Return CType(Me.NewRow,MouseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MouseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MouseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MouseRowChangedEvent) Is Nothing) Then
                RaiseEvent MouseRowChanged(Me, New MouseRowChangeEvent(CType(e.Row,MouseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MouseRowChangingEvent) Is Nothing) Then
                RaiseEvent MouseRowChanging(Me, New MouseRowChangeEvent(CType(e.Row,MouseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MouseRowDeletedEvent) Is Nothing) Then
                RaiseEvent MouseRowDeleted(Me, New MouseRowChangeEvent(CType(e.Row,MouseRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
