Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EventLogSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEventLogSettingsRow(ByVal parentSOSRowByFK_SOS_EventLogSettings As SOSRow, ByVal EventSettings_Logfile As String, ByVal EventSettings_CurrentSize As Integer, ByVal EventSettings_MaxSize As Integer, ByVal EventSettings_Retension As Integer, ByVal EventSettings_NumEntries As Integer, ByVal EventSettings_OldestEntry As Date) As EventLogSettingsRow
            Dim rowEventLogSettingsRow As EventLogSettingsRow = CType(Me.NewRow,EventLogSettingsRow)
            rowEventLogSettingsRow.ItemArray = New Object() {parentSOSRowByFK_SOS_EventLogSettings(0), EventSettings_Logfile, EventSettings_CurrentSize, EventSettings_MaxSize, EventSettings_Retension, EventSettings_NumEntries, EventSettings_OldestEntry}
            Me.Rows.Add(rowEventLogSettingsRow)
            Return rowEventLogSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_EventSettingsEventSettings_Logfile(ByVal ID_EventSettings As String, ByVal EventSettings_Logfile As String) As EventLogSettingsRow
            Return CType(Me.Rows.Find(New Object() {ID_EventSettings, EventSettings_Logfile}),EventLogSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EventLogSettingsDataTable = CType(MyBase.Clone,EventLogSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EventLogSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_EventSettings = MyBase.Columns("ID_EventSettings")
            Me.columnEventSettings_Logfile = MyBase.Columns("EventSettings_Logfile")
            Me.columnEventSettings_CurrentSize = MyBase.Columns("EventSettings_CurrentSize")
            Me.columnEventSettings_MaxSize = MyBase.Columns("EventSettings_MaxSize")
            Me.columnEventSettings_Retension = MyBase.Columns("EventSettings_Retension")
            Me.columnEventSettings_NumEntries = MyBase.Columns("EventSettings_NumEntries")
            Me.columnEventSettings_OldestEntry = MyBase.Columns("EventSettings_OldestEntry")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_EventSettings = New Global.System.Data.DataColumn("ID_EventSettings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_EventSettings)
            Me.columnEventSettings_Logfile = New Global.System.Data.DataColumn("EventSettings_Logfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSettings_Logfile)
            Me.columnEventSettings_CurrentSize = New Global.System.Data.DataColumn("EventSettings_CurrentSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSettings_CurrentSize)
            Me.columnEventSettings_MaxSize = New Global.System.Data.DataColumn("EventSettings_MaxSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSettings_MaxSize)
            Me.columnEventSettings_Retension = New Global.System.Data.DataColumn("EventSettings_Retension", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSettings_Retension)
            Me.columnEventSettings_NumEntries = New Global.System.Data.DataColumn("EventSettings_NumEntries", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSettings_NumEntries)
            Me.columnEventSettings_OldestEntry = New Global.System.Data.DataColumn("EventSettings_OldestEntry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSettings_OldestEntry)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_EventSettings, Me.columnEventSettings_Logfile}, true))
            Me.columnID_EventSettings.AllowDBNull = false
            Me.columnID_EventSettings.MaxLength = 50
            Me.columnEventSettings_Logfile.AllowDBNull = false
            Me.columnEventSettings_Logfile.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEventLogSettingsRow() As EventLogSettingsRow
            Return CType(Me.NewRow,EventLogSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EventLogSettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EventLogSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EventLogSettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent EventLogSettingsRowChanged(Me, New EventLogSettingsRowChangeEvent(CType(e.Row,EventLogSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EventLogSettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent EventLogSettingsRowChanging(Me, New EventLogSettingsRowChangeEvent(CType(e.Row,EventLogSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EventLogSettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent EventLogSettingsRowDeleted(Me, New EventLogSettingsRowChangeEvent(CType(e.Row,EventLogSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EventLogSettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent EventLogSettingsRowDeleting(Me, New EventLogSettingsRowChangeEvent(CType(e.Row,EventLogSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEventLogSettingsRow(ByVal row As EventLogSettingsRow)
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
            attribute2.FixedValue = "EventLogSettingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccounts As AccountsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccounts = CType(Me.Table,AccountsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Account() As String
            Get
                Return CType(Me(Me.tableAccounts.ID_AccountColumn),String)
            End Get
            Set
                Me(Me.tableAccounts.ID_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As String
            Get
                Return CType(Me(Me.tableAccounts.AccountColumn),String)
            End Get
            Set
                Me(Me.tableAccounts.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccounts.Account_FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account_FullName' in table 'Accounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccounts.Account_FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccounts.Account_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account_Description' in table 'Accounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccounts.Account_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_Disabled() As Boolean
            Get
                Return CType(Me(Me.tableAccounts.Account_DisabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccounts.Account_DisabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_LockedOut() As Boolean
            Get
                Return CType(Me(Me.tableAccounts.Account_LockedOutColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccounts.Account_LockedOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_PwdRequired() As Boolean
            Get
                Return CType(Me(Me.tableAccounts.Account_PwdRequiredColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccounts.Account_PwdRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_PwdChangeable() As Boolean
            Get
                Return CType(Me(Me.tableAccounts.Account_PwdChangeableColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccounts.Account_PwdChangeableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account_PwdExpires() As Boolean
            Get
                Return CType(Me(Me.tableAccounts.Account_PwdExpiresColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccounts.Account_PwdExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Accounts_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Accounts_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccount_FullNameNull() As Boolean
            Return Me.IsNull(Me.tableAccounts.Account_FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccount_FullNameNull()
            Me(Me.tableAccounts.Account_FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccount_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAccounts.Account_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccount_DescriptionNull()
            Me(Me.tableAccounts.Account_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdminsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdmins As AdminsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdmins = CType(Me.Table,AdminsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Admin() As String
            Get
                Return CType(Me(Me.tableAdmins.ID_AdminColumn),String)
            End Get
            Set
                Me(Me.tableAdmins.ID_AdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Admin_UserID() As String
            Get
                Return CType(Me(Me.tableAdmins.Admin_UserIDColumn),String)
            End Get
            Set
                Me(Me.tableAdmins.Admin_UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Admin_AcctType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmins.Admin_AcctTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Admin_AcctType' in table 'Admins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmins.Admin_AcctTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Admins_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Admins_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmin_AcctTypeNull() As Boolean
            Return Me.IsNull(Me.tableAdmins.Admin_AcctTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmin_AcctTypeNull()
            Me(Me.tableAdmins.Admin_AcctTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AutoUpdateRow
        Inherits Global.System.Data.DataRow
        
        Private tableAutoUpdate As AutoUpdateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAutoUpdate = CType(Me.Table,AutoUpdateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_AutoUpdate() As String
            Get
                Return CType(Me(Me.tableAutoUpdate.ID_AutoUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAutoUpdate.ID_AutoUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_LastQFE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutoUpdate.AutoUpdate_LastQFEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUpdate_LastQFE' in table 'AutoUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_LastQFEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_LastQFEDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAutoUpdate.AutoUpdate_LastQFEDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUpdate_LastQFEDate' in table 'AutoUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_LastQFEDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_Enabled() As Boolean
            Get
                Return CType(Me(Me.tableAutoUpdate.AutoUpdate_EnabledColumn),Boolean)
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_UseSUS() As Boolean
            Get
                Return CType(Me(Me.tableAutoUpdate.AutoUpdate_UseSUSColumn),Boolean)
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_UseSUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_Options() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutoUpdate.AutoUpdate_OptionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUpdate_Options' in table 'AutoUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_OptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_Server() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutoUpdate.AutoUpdate_ServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUpdate_Server' in table 'AutoUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_ServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutoUpdate.AutoUpdate_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUpdate_State' in table 'AutoUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoUpdate_NextRun() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAutoUpdate.AutoUpdate_NextRunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUpdate_NextRun' in table 'AutoUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutoUpdate.AutoUpdate_NextRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AutoUpdate_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AutoUpdate_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoUpdate_LastQFENull() As Boolean
            Return Me.IsNull(Me.tableAutoUpdate.AutoUpdate_LastQFEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoUpdate_LastQFENull()
            Me(Me.tableAutoUpdate.AutoUpdate_LastQFEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoUpdate_LastQFEDateNull() As Boolean
            Return Me.IsNull(Me.tableAutoUpdate.AutoUpdate_LastQFEDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoUpdate_LastQFEDateNull()
            Me(Me.tableAutoUpdate.AutoUpdate_LastQFEDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoUpdate_OptionsNull() As Boolean
            Return Me.IsNull(Me.tableAutoUpdate.AutoUpdate_OptionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoUpdate_OptionsNull()
            Me(Me.tableAutoUpdate.AutoUpdate_OptionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoUpdate_ServerNull() As Boolean
            Return Me.IsNull(Me.tableAutoUpdate.AutoUpdate_ServerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoUpdate_ServerNull()
            Me(Me.tableAutoUpdate.AutoUpdate_ServerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoUpdate_StateNull() As Boolean
            Return Me.IsNull(Me.tableAutoUpdate.AutoUpdate_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoUpdate_StateNull()
            Me(Me.tableAutoUpdate.AutoUpdate_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoUpdate_NextRunNull() As Boolean
            Return Me.IsNull(Me.tableAutoUpdate.AutoUpdate_NextRunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoUpdate_NextRunNull()
            Me(Me.tableAutoUpdate.AutoUpdate_NextRunColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BIOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBIOS = CType(Me.Table,BIOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_BIOS() As String
            Get
                Return CType(Me(Me.tableBIOS.ID_BIOSColumn),String)
            End Get
            Set
                Me(Me.tableBIOS.ID_BIOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIOS.BIOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIOS' in table 'BIOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIOS.BIOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIOS_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableBIOS.BIOS_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIOS_Version' in table 'BIOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIOS.BIOS_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIOS_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBIOS.BIOS_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIOS_Date' in table 'BIOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBIOS.BIOS_DateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
