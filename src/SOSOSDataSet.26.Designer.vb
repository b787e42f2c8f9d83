Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DrivesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_FreeSpaceNull()
            Me(Me.tableDrives.Drive_FreeSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_TypeNull() As Boolean
            Return Me.IsNull(Me.tableDrives.Drive_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_TypeNull()
            Me(Me.tableDrives.Drive_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_FileSystemNull() As Boolean
            Return Me.IsNull(Me.tableDrives.Drive_FileSystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_FileSystemNull()
            Me(Me.tableDrives.Drive_FileSystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_MediaTypeNull() As Boolean
            Return Me.IsNull(Me.tableDrives.Drive_MediaTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_MediaTypeNull()
            Me(Me.tableDrives.Drive_MediaTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrive_VolumeNameNull() As Boolean
            Return Me.IsNull(Me.tableDrives.Drive_VolumeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrive_VolumeNameNull()
            Me(Me.tableDrives.Drive_VolumeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EventLogsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEventLogs As EventLogsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEventLogs = CType(Me.Table,EventLogsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Event() As String
            Get
                Return CType(Me(Me.tableEventLogs.ID_EventColumn),String)
            End Get
            Set
                Me(Me.tableEventLogs.ID_EventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_Logfile() As String
            Get
                Return CType(Me(Me.tableEventLogs.Event_LogfileColumn),String)
            End Get
            Set
                Me(Me.tableEventLogs.Event_LogfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_ID() As Integer
            Get
                Return CType(Me(Me.tableEventLogs.Event_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEventLogs.Event_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventLogs.Event_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Event_Type' in table 'EventLogs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventLogs.Event_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEventLogs.Event_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Event_Date' in table 'EventLogs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventLogs.Event_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventLogs.Event_SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Event_Source' in table 'EventLogs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventLogs.Event_SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEventLogs.Event_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Event_Code' in table 'EventLogs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventLogs.Event_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_User() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventLogs.Event_UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Event_User' in table 'EventLogs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventLogs.Event_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Event_Message() As String
            Get
                Try 
                    Return CType(Me(Me.tableEventLogs.Event_MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Event_Message' in table 'EventLogs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEventLogs.Event_MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Events_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Events_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvent_TypeNull() As Boolean
            Return Me.IsNull(Me.tableEventLogs.Event_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvent_TypeNull()
            Me(Me.tableEventLogs.Event_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvent_DateNull() As Boolean
            Return Me.IsNull(Me.tableEventLogs.Event_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvent_DateNull()
            Me(Me.tableEventLogs.Event_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvent_SourceNull() As Boolean
            Return Me.IsNull(Me.tableEventLogs.Event_SourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvent_SourceNull()
            Me(Me.tableEventLogs.Event_SourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvent_CodeNull() As Boolean
            Return Me.IsNull(Me.tableEventLogs.Event_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvent_CodeNull()
            Me(Me.tableEventLogs.Event_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvent_UserNull() As Boolean
            Return Me.IsNull(Me.tableEventLogs.Event_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvent_UserNull()
            Me(Me.tableEventLogs.Event_UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvent_MessageNull() As Boolean
            Return Me.IsNull(Me.tableEventLogs.Event_MessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvent_MessageNull()
            Me(Me.tableEventLogs.Event_MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FileInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFileInfo As FileInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFileInfo = CType(Me.Table,FileInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_FileInfo() As String
            Get
                Return CType(Me(Me.tableFileInfo.ID_FileInfoColumn),String)
            End Get
            Set
                Me(Me.tableFileInfo.ID_FileInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileInfo_Path() As String
            Get
                Return CType(Me(Me.tableFileInfo.FileInfo_PathColumn),String)
            End Get
            Set
                Me(Me.tableFileInfo.FileInfo_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileInfo_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileInfo.FileInfo_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileInfo_Version' in table 'FileInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileInfo.FileInfo_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileInfo_Size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFileInfo.FileInfo_SizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileInfo_Size' in table 'FileInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileInfo.FileInfo_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileInfo_ModDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileInfo.FileInfo_ModDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileInfo_ModDate' in table 'FileInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileInfo.FileInfo_ModDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FileInfo_SOS")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FileInfo_SOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileInfo_VersionNull() As Boolean
            Return Me.IsNull(Me.tableFileInfo.FileInfo_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileInfo_VersionNull()
            Me(Me.tableFileInfo.FileInfo_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileInfo_SizeNull() As Boolean
            Return Me.IsNull(Me.tableFileInfo.FileInfo_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileInfo_SizeNull()
            Me(Me.tableFileInfo.FileInfo_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileInfo_ModDateNull() As Boolean
            Return Me.IsNull(Me.tableFileInfo.FileInfo_ModDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileInfo_ModDateNull()
            Me(Me.tableFileInfo.FileInfo_ModDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MemoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableMemory As MemoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMemory = CType(Me.Table,MemoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Memory() As String
            Get
                Return CType(Me(Me.tableMemory.ID_MemoryColumn),String)
            End Get
            Set
                Me(Me.tableMemory.ID_MemoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemory.MemoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory' in table 'Memory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemory.MemoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemory.Memory_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory_Type' in table 'Memory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemory.Memory_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory_Form() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemory.Memory_FormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory_Form' in table 'Memory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemory.Memory_FormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemory.Memory_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory_Count' in table 'Memory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemory.Memory_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory_Width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemory.Memory_WidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory_Width' in table 'Memory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemory.Memory_WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory_Speed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemory.Memory_SpeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory_Speed' in table 'Memory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemory.Memory_SpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Memory_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Memory_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoryNull() As Boolean
            Return Me.IsNull(Me.tableMemory.MemoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoryNull()
            Me(Me.tableMemory.MemoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemory_TypeNull() As Boolean
            Return Me.IsNull(Me.tableMemory.Memory_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemory_TypeNull()
            Me(Me.tableMemory.Memory_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemory_FormNull() As Boolean
            Return Me.IsNull(Me.tableMemory.Memory_FormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemory_FormNull()
            Me(Me.tableMemory.Memory_FormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemory_CountNull() As Boolean
            Return Me.IsNull(Me.tableMemory.Memory_CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemory_CountNull()
            Me(Me.tableMemory.Memory_CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemory_WidthNull() As Boolean
            Return Me.IsNull(Me.tableMemory.Memory_WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemory_WidthNull()
            Me(Me.tableMemory.Memory_WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemory_SpeedNull() As Boolean
            Return Me.IsNull(Me.tableMemory.Memory_SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemory_SpeedNull()
            Me(Me.tableMemory.Memory_SpeedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ModemRow
        Inherits Global.System.Data.DataRow
        
        Private tableModem As ModemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModem = CType(Me.Table,ModemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Modem() As String
            Get
                Return CType(Me(Me.tableModem.ID_ModemColumn),String)
            End Get
            Set
                Me(Me.tableModem.ID_ModemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modem_ID() As Integer
            Get
                Return CType(Me(Me.tableModem.Modem_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableModem.Modem_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modem() As String
            Get
                Try 
                    Return CType(Me(Me.tableModem.ModemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modem' in table 'Modem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModem.ModemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modem_Port() As String
            Get
                Try 
                    Return CType(Me(Me.tableModem.Modem_PortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modem_Port' in table 'Modem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModem.Modem_PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modem_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableModem.Modem_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modem_Type' in table 'Modem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModem.Modem_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Modem_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Modem_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModemNull() As Boolean
            Return Me.IsNull(Me.tableModem.ModemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModemNull()
            Me(Me.tableModem.ModemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModem_PortNull() As Boolean
            Return Me.IsNull(Me.tableModem.Modem_PortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModem_PortNull()
            Me(Me.tableModem.Modem_PortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModem_TypeNull() As Boolean
            Return Me.IsNull(Me.tableModem.Modem_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModem_TypeNull()
            Me(Me.tableModem.Modem_TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MonitorRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonitor As MonitorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonitor = CType(Me.Table,MonitorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Monitor() As String
            Get
                Return CType(Me(Me.tableMonitor.ID_MonitorColumn),String)
            End Get
            Set
                Me(Me.tableMonitor.ID_MonitorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monitor_ID() As Integer
            Get
                Return CType(Me(Me.tableMonitor.Monitor_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMonitor.Monitor_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monitor() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitor.MonitorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monitor' in table 'Monitor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitor.MonitorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monitor_Size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonitor.Monitor_SizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Monitor_Size' in table 'Monitor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitor.Monitor_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Monitor_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Monitor_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitorNull() As Boolean
            Return Me.IsNull(Me.tableMonitor.MonitorColumn)
        End Function
        
    End Class
    
End Class
