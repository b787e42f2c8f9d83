Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VirusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirus_LocationNull()
            Me(Me.tableVirus.Virus_LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVirus_ActionNull() As Boolean
            Return Me.IsNull(Me.tableVirus.Virus_ActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirus_ActionNull()
            Me(Me.tableVirus.Virus_ActionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SystemDriversRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemDrivers As SystemDriversDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSystemDrivers = CType(Me.Table,SystemDriversDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Driver() As String
            Get
                Return CType(Me(Me.tableSystemDrivers.ID_DriverColumn),String)
            End Get
            Set
                Me(Me.tableSystemDrivers.ID_DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver_Name() As String
            Get
                Return CType(Me(Me.tableSystemDrivers.Driver_NameColumn),String)
            End Get
            Set
                Me(Me.tableSystemDrivers.Driver_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemDrivers.Driver_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver_Description' in table 'SystemDrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemDrivers.Driver_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemDrivers.Driver_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver_Path' in table 'SystemDrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemDrivers.Driver_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemDrivers.Driver_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver_Type' in table 'SystemDrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemDrivers.Driver_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver_StartMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemDrivers.Driver_StartModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver_StartMode' in table 'SystemDrivers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemDrivers.Driver_StartModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SOS_SystemDrivers")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SOS_SystemDrivers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriver_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSystemDrivers.Driver_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriver_DescriptionNull()
            Me(Me.tableSystemDrivers.Driver_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriver_PathNull() As Boolean
            Return Me.IsNull(Me.tableSystemDrivers.Driver_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriver_PathNull()
            Me(Me.tableSystemDrivers.Driver_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriver_TypeNull() As Boolean
            Return Me.IsNull(Me.tableSystemDrivers.Driver_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriver_TypeNull()
            Me(Me.tableSystemDrivers.Driver_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriver_StartModeNull() As Boolean
            Return Me.IsNull(Me.tableSystemDrivers.Driver_StartModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriver_StartModeNull()
            Me(Me.tableSystemDrivers.Driver_StartModeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProfilesRow
        Inherits Global.System.Data.DataRow
        
        Private tableProfiles As ProfilesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProfiles = CType(Me.Table,ProfilesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableProfiles.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableProfiles.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profile() As String
            Get
                Return CType(Me(Me.tableProfiles.ProfileColumn),String)
            End Get
            Set
                Me(Me.tableProfiles.ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profile_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfiles.Profile_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profile_Path' in table 'Profiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfiles.Profile_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profile_Owner() As String
            Get
                Try 
                    Return CType(Me(Me.tableProfiles.Profile_OwnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profile_Owner' in table 'Profiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfiles.Profile_OwnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profile_IsAdmin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProfiles.Profile_IsAdminColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profile_IsAdmin' in table 'Profiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfiles.Profile_IsAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profile_LastLoad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProfiles.Profile_LastLoadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profile_LastLoad' in table 'Profiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProfiles.Profile_LastLoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SOS_Profiles")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SOS_Profiles"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfile_PathNull() As Boolean
            Return Me.IsNull(Me.tableProfiles.Profile_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfile_PathNull()
            Me(Me.tableProfiles.Profile_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfile_OwnerNull() As Boolean
            Return Me.IsNull(Me.tableProfiles.Profile_OwnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfile_OwnerNull()
            Me(Me.tableProfiles.Profile_OwnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfile_IsAdminNull() As Boolean
            Return Me.IsNull(Me.tableProfiles.Profile_IsAdminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfile_IsAdminNull()
            Me(Me.tableProfiles.Profile_IsAdminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfile_LastLoadNull() As Boolean
            Return Me.IsNull(Me.tableProfiles.Profile_LastLoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfile_LastLoadNull()
            Me(Me.tableProfiles.Profile_LastLoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInternetRows() As InternetRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Profiles_InternetExplorer")),InternetRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDesktopRows() As DesktopRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Profiles_Desktop")),DesktopRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMappedRows() As MappedRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Profiles_Mapped1")),MappedRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmailRows() As EmailRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Profiles_Email")),EmailRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetStartupRows() As StartupRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Profiles_Startup")),StartupRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StartupRow
        Inherits Global.System.Data.DataRow
        
        Private tableStartup As StartupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStartup = CType(Me.Table,StartupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Startup() As String
            Get
                Return CType(Me(Me.tableStartup.ID_StartupColumn),String)
            End Get
            Set
                Me(Me.tableStartup.ID_StartupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableStartup.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableStartup.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Startup_ID() As Integer
            Get
                Return CType(Me(Me.tableStartup.Startup_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStartup.Startup_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Startup_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartup.Startup_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup_Location' in table 'Startup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartup.Startup_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Startup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartup.Startup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup_Name' in table 'Startup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartup.Startup_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Startup_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartup.Startup_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup_Path' in table 'Startup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartup.Startup_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfilesRowParent() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Startup")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Startup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartup_LocationNull() As Boolean
            Return Me.IsNull(Me.tableStartup.Startup_LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartup_LocationNull()
            Me(Me.tableStartup.Startup_LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartup_NameNull() As Boolean
            Return Me.IsNull(Me.tableStartup.Startup_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartup_NameNull()
            Me(Me.tableStartup.Startup_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartup_PathNull() As Boolean
            Return Me.IsNull(Me.tableStartup.Startup_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartup_PathNull()
            Me(Me.tableStartup.Startup_PathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmailRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmail As EmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmail = CType(Me.Table,EmailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Email() As String
            Get
                Return CType(Me(Me.tableEmail.ID_EmailColumn),String)
            End Get
            Set
                Me(Me.tableEmail.ID_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableEmail.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableEmail.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_ID() As Integer
            Get
                Return CType(Me(Me.tableEmail.Email_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEmail.Email_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_ProfileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_ProfileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_ProfileName' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_ProfileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_PST_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_PST_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_PST_Path' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_PST_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_PST_Size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_PST_SizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_PST_Size' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_PST_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_CachedMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_CachedModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_CachedMode' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_CachedModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfilesRowParent() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Email")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Email"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_ProfileNameNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_ProfileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_ProfileNameNull()
            Me(Me.tableEmail.Email_ProfileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_PST_PathNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_PST_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_PST_PathNull()
            Me(Me.tableEmail.Email_PST_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_PST_SizeNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_PST_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_PST_SizeNull()
            Me(Me.tableEmail.Email_PST_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_CachedModeNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_CachedModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_CachedModeNull()
            Me(Me.tableEmail.Email_CachedModeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MappedRow
        Inherits Global.System.Data.DataRow
        
        Private tableMapped As MappedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMapped = CType(Me.Table,MappedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Mapped() As String
            Get
                Return CType(Me(Me.tableMapped.ID_MappedColumn),String)
            End Get
            Set
                Me(Me.tableMapped.ID_MappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableMapped.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableMapped.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mapped() As String
            Get
                Return CType(Me(Me.tableMapped.MappedColumn),String)
            End Get
            Set
                Me(Me.tableMapped.MappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mapped_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapped.Mapped_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mapped_Path' in table 'Mapped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapped.Mapped_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mapped_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapped.Mapped_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mapped_Type' in table 'Mapped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapped.Mapped_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mapped_Provider() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapped.Mapped_ProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mapped_Provider' in table 'Mapped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapped.Mapped_ProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfilesRowParent() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Mapped1")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Mapped1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapped_PathNull() As Boolean
            Return Me.IsNull(Me.tableMapped.Mapped_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapped_PathNull()
            Me(Me.tableMapped.Mapped_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapped_TypeNull() As Boolean
            Return Me.IsNull(Me.tableMapped.Mapped_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapped_TypeNull()
            Me(Me.tableMapped.Mapped_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMapped_ProviderNull() As Boolean
            Return Me.IsNull(Me.tableMapped.Mapped_ProviderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMapped_ProviderNull()
            Me(Me.tableMapped.Mapped_ProviderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DesktopRow
        Inherits Global.System.Data.DataRow
        
        Private tableDesktop As DesktopDataTable
        
    End Class
    
End Class
