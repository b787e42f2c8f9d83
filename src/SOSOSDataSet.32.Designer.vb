Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TasksRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_Comment' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_Command() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_CommandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_Command' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_CommandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_Schedule() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_ScheduleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_Schedule' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_ScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_LastRun() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_LastRunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_LastRun' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_LastRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_Status' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_LastResult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_LastResultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_LastResult' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_LastResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Task_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableTasks.Task_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Task_Account' in table 'Tasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTasks.Task_AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tasks_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tasks_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_JobNameNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_JobNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_JobNameNull()
            Me(Me.tableTasks.Task_JobNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_StateNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_StateNull()
            Me(Me.tableTasks.Task_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_CommentNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_CommentNull()
            Me(Me.tableTasks.Task_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_CommandNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_CommandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_CommandNull()
            Me(Me.tableTasks.Task_CommandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_ScheduleNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_ScheduleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_ScheduleNull()
            Me(Me.tableTasks.Task_ScheduleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_LastRunNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_LastRunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_LastRunNull()
            Me(Me.tableTasks.Task_LastRunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_StatusNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_StatusNull()
            Me(Me.tableTasks.Task_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_LastResultNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_LastResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_LastResultNull()
            Me(Me.tableTasks.Task_LastResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTask_AccountNull() As Boolean
            Return Me.IsNull(Me.tableTasks.Task_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTask_AccountNull()
            Me(Me.tableTasks.Task_AccountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class UserLoginRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserLogin As UserLoginDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserLogin = CType(Me.Table,UserLoginDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UserID() As String
            Get
                Return CType(Me(Me.tableUserLogin.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableUserLogin.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LoginTime() As Date
            Get
                Return CType(Me(Me.tableUserLogin.LoginTimeColumn),Date)
            End Get
            Set
                Me(Me.tableUserLogin.LoginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AcctDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserLogin.AcctDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctDomain' in table 'UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserLogin.AcctDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AcctName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserLogin.AcctNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctName' in table 'UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserLogin.AcctNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ResourceDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserLogin.ResourceDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResourceDomain' in table 'UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserLogin.ResourceDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserLogin.PCNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCName' in table 'UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserLogin.PCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserLogin.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'UserLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserLogin.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAcctDomainNull() As Boolean
            Return Me.IsNull(Me.tableUserLogin.AcctDomainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAcctDomainNull()
            Me(Me.tableUserLogin.AcctDomainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAcctNameNull() As Boolean
            Return Me.IsNull(Me.tableUserLogin.AcctNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAcctNameNull()
            Me(Me.tableUserLogin.AcctNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResourceDomainNull() As Boolean
            Return Me.IsNull(Me.tableUserLogin.ResourceDomainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResourceDomainNull()
            Me(Me.tableUserLogin.ResourceDomainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPCNameNull() As Boolean
            Return Me.IsNull(Me.tableUserLogin.PCNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPCNameNull()
            Me(Me.tableUserLogin.PCNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableUserLogin.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDNull()
            Me(Me.tableUserLogin.IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class VideoRow
        Inherits Global.System.Data.DataRow
        
        Private tableVideo As VideoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVideo = CType(Me.Table,VideoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID_Video() As String
            Get
                Return CType(Me(Me.tableVideo.ID_VideoColumn),String)
            End Get
            Set
                Me(Me.tableVideo.ID_VideoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_ID() As Integer
            Get
                Return CType(Me(Me.tableVideo.Video_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVideo.Video_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video() As String
            Get
                Try 
                    Return CType(Me(Me.tableVideo.VideoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.VideoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_Frequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVideo.Video_FrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video_Frequency' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.Video_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_ScanMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVideo.Video_ScanModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video_ScanMode' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.Video_ScanModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableVideo.Video_DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video_Driver' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.Video_DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_AdapterRAM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVideo.Video_AdapterRAMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video_AdapterRAM' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.Video_AdapterRAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_Resolution() As String
            Get
                Try 
                    Return CType(Me(Me.tableVideo.Video_ResolutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video_Resolution' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.Video_ResolutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Video_ColorDepth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVideo.Video_ColorDepthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Video_ColorDepth' in table 'Video' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVideo.Video_ColorDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Video_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Video_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideoNull() As Boolean
            Return Me.IsNull(Me.tableVideo.VideoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideoNull()
            Me(Me.tableVideo.VideoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideo_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableVideo.Video_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideo_FrequencyNull()
            Me(Me.tableVideo.Video_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideo_ScanModeNull() As Boolean
            Return Me.IsNull(Me.tableVideo.Video_ScanModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideo_ScanModeNull()
            Me(Me.tableVideo.Video_ScanModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideo_DriverNull() As Boolean
            Return Me.IsNull(Me.tableVideo.Video_DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideo_DriverNull()
            Me(Me.tableVideo.Video_DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideo_AdapterRAMNull() As Boolean
            Return Me.IsNull(Me.tableVideo.Video_AdapterRAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideo_AdapterRAMNull()
            Me(Me.tableVideo.Video_AdapterRAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideo_ResolutionNull() As Boolean
            Return Me.IsNull(Me.tableVideo.Video_ResolutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideo_ResolutionNull()
            Me(Me.tableVideo.Video_ResolutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVideo_ColorDepthNull() As Boolean
            Return Me.IsNull(Me.tableVideo.Video_ColorDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVideo_ColorDepthNull()
            Me(Me.tableVideo.Video_ColorDepthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class VirusRow
        Inherits Global.System.Data.DataRow
        
        Private tableVirus As VirusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVirus = CType(Me.Table,VirusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID_Virus() As String
            Get
                Return CType(Me(Me.tableVirus.ID_VirusColumn),String)
            End Get
            Set
                Me(Me.tableVirus.ID_VirusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Virus_ID() As Integer
            Get
                Return CType(Me(Me.tableVirus.Virus_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVirus.Virus_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Virus_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableVirus.Virus_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Name' in table 'Virus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVirus.Virus_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Virus_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVirus.Virus_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Date' in table 'Virus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVirus.Virus_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Virus_User() As String
            Get
                Try 
                    Return CType(Me(Me.tableVirus.Virus_UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_User' in table 'Virus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVirus.Virus_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Virus_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableVirus.Virus_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Location' in table 'Virus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVirus.Virus_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Virus_Action() As String
            Get
                Try 
                    Return CType(Me(Me.tableVirus.Virus_ActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Action' in table 'Virus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVirus.Virus_ActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Virus_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Virus_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVirus_NameNull() As Boolean
            Return Me.IsNull(Me.tableVirus.Virus_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVirus_NameNull()
            Me(Me.tableVirus.Virus_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVirus_DateNull() As Boolean
            Return Me.IsNull(Me.tableVirus.Virus_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVirus_DateNull()
            Me(Me.tableVirus.Virus_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVirus_UserNull() As Boolean
            Return Me.IsNull(Me.tableVirus.Virus_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVirus_UserNull()
            Me(Me.tableVirus.Virus_UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVirus_LocationNull() As Boolean
            Return Me.IsNull(Me.tableVirus.Virus_LocationColumn)
        End Function
        
    End Class
    
End Class
