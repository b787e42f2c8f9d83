Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NetConfigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetConfig_WINS2Null()
            Me(Me.tableNetConfig.NetConfig_WINS2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OSRow
        Inherits Global.System.Data.DataRow
        
        Private tableOS As OSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOS = CType(Me.Table,OSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_OS() As String
            Get
                Return CType(Me(Me.tableOS.ID_OSColumn),String)
            End Get
            Set
                Me(Me.tableOS.ID_OSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS() As String
            Get
                Try 
                    Return CType(Me(Me.tableOS.OSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS' in table 'OS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOS.OSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableOS.OS_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS_Version' in table 'OS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOS.OS_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS_InstallDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOS.OS_InstallDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS_InstallDate' in table 'OS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOS.OS_InstallDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS_RegUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableOS.OS_RegUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS_RegUser' in table 'OS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOS.OS_RegUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS_Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableOS.OS_OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS_Organization' in table 'OS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOS.OS_OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS_SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableOS.OS_SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS_SerialNumber' in table 'OS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOS.OS_SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OS_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OS_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNull() As Boolean
            Return Me.IsNull(Me.tableOS.OSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNull()
            Me(Me.tableOS.OSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOS_VersionNull() As Boolean
            Return Me.IsNull(Me.tableOS.OS_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOS_VersionNull()
            Me(Me.tableOS.OS_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOS_InstallDateNull() As Boolean
            Return Me.IsNull(Me.tableOS.OS_InstallDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOS_InstallDateNull()
            Me(Me.tableOS.OS_InstallDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOS_RegUserNull() As Boolean
            Return Me.IsNull(Me.tableOS.OS_RegUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOS_RegUserNull()
            Me(Me.tableOS.OS_RegUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOS_OrganizationNull() As Boolean
            Return Me.IsNull(Me.tableOS.OS_OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOS_OrganizationNull()
            Me(Me.tableOS.OS_OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOS_SerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableOS.OS_SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOS_SerialNumberNull()
            Me(Me.tableOS.OS_SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PCRow
        Inherits Global.System.Data.DataRow
        
        Private tablePC As PCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePC = CType(Me.Table,PCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PC() As String
            Get
                Return CType(Me(Me.tablePC.ID_PCColumn),String)
            End Get
            Set
                Me(Me.tablePC.ID_PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_Comment' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_ChassisType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_ChassisTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_ChassisType' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_ChassisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_DomainName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_DomainNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_DomainName' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_DomainNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_DomainNameNB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_DomainNameNBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_DomainNameNB' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_DomainNameNBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_ADPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_ADPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_ADPath' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_ADPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_SID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_SIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_SID' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_SIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_DomainRole() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_DomainRoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_DomainRole' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_DomainRoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_NumUsers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_NumUsersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_NumUsers' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_NumUsersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_Timezone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_TimezoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_Timezone' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_TimezoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_DSTEnabled() As Boolean
            Get
                Return CType(Me(Me.tablePC.PC_DSTEnabledColumn),Boolean)
            End Get
            Set
                Me(Me.tablePC.PC_DSTEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_LastBoot() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_LastBootColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_LastBoot' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_LastBootColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_LastLogin() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_LastLoginColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_LastLogin' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_LastLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_NetServices() As Boolean
            Get
                Return CType(Me(Me.tablePC.PC_NetServicesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePC.PC_NetServicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_HAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_HALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_HAL' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_HALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_JoinedDomain() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePC.PC_JoinedDomainColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_JoinedDomain' in table 'PC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePC.PC_JoinedDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PC_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PC_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCNull() As Boolean
            Return Me.IsNull(Me.tablePC.PCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCNull()
            Me(Me.tablePC.PCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_CommentNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_CommentNull()
            Me(Me.tablePC.PC_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_ChassisTypeNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_ChassisTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_ChassisTypeNull()
            Me(Me.tablePC.PC_ChassisTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_DomainNameNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_DomainNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_DomainNameNull()
            Me(Me.tablePC.PC_DomainNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_DomainNameNBNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_DomainNameNBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_DomainNameNBNull()
            Me(Me.tablePC.PC_DomainNameNBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_ADPathNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_ADPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_ADPathNull()
            Me(Me.tablePC.PC_ADPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_SIDNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_SIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_SIDNull()
            Me(Me.tablePC.PC_SIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_DomainRoleNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_DomainRoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_DomainRoleNull()
            Me(Me.tablePC.PC_DomainRoleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_NumUsersNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_NumUsersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_NumUsersNull()
            Me(Me.tablePC.PC_NumUsersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_TimezoneNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_TimezoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_TimezoneNull()
            Me(Me.tablePC.PC_TimezoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_LastBootNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_LastBootColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_LastBootNull()
            Me(Me.tablePC.PC_LastBootColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_LastLoginNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_LastLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_LastLoginNull()
            Me(Me.tablePC.PC_LastLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_HALNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_HALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_HALNull()
            Me(Me.tablePC.PC_HALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPC_JoinedDomainNull() As Boolean
            Return Me.IsNull(Me.tablePC.PC_JoinedDomainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPC_JoinedDomainNull()
            Me(Me.tablePC.PC_JoinedDomainColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PermissionsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePermissions As PermissionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePermissions = CType(Me.Table,PermissionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Perm() As String
            Get
                Return CType(Me(Me.tablePermissions.ID_PermColumn),String)
            End Get
            Set
                Me(Me.tablePermissions.ID_PermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Perm_ID() As Integer
            Get
                Return CType(Me(Me.tablePermissions.Perm_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePermissions.Perm_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Perm_Target() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermissions.Perm_TargetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perm_Target' in table 'Permissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermissions.Perm_TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Perm_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermissions.Perm_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perm_Type' in table 'Permissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermissions.Perm_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Perm_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermissions.Perm_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perm_Name' in table 'Permissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermissions.Perm_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Perm_Permission() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermissions.Perm_PermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perm_Permission' in table 'Permissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermissions.Perm_PermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SharesRowParent() As SharesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Permissions_Shares")),SharesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Permissions_Shares"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerm_TargetNull() As Boolean
            Return Me.IsNull(Me.tablePermissions.Perm_TargetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerm_TargetNull()
            Me(Me.tablePermissions.Perm_TargetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerm_TypeNull() As Boolean
            Return Me.IsNull(Me.tablePermissions.Perm_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerm_TypeNull()
            Me(Me.tablePermissions.Perm_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerm_NameNull() As Boolean
            Return Me.IsNull(Me.tablePermissions.Perm_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerm_NameNull()
            Me(Me.tablePermissions.Perm_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerm_PermissionNull() As Boolean
            Return Me.IsNull(Me.tablePermissions.Perm_PermissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerm_PermissionNull()
            Me(Me.tablePermissions.Perm_PermissionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
