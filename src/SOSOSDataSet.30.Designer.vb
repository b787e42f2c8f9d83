Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ServicesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsService_PathNull() As Boolean
            Return Me.IsNull(Me.tableServices.Service_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetService_PathNull()
            Me(Me.tableServices.Service_PathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SharesRow
        Inherits Global.System.Data.DataRow
        
        Private tableShares As SharesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShares = CType(Me.Table,SharesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Share() As String
            Get
                Return CType(Me(Me.tableShares.ID_ShareColumn),String)
            End Get
            Set
                Me(Me.tableShares.ID_ShareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Share_Desc() As String
            Get
                Return CType(Me(Me.tableShares.Share_DescColumn),String)
            End Get
            Set
                Me(Me.tableShares.Share_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Share_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableShares.Share_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Share_Path' in table 'Shares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShares.Share_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Share_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableShares.Share_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Share_Type' in table 'Shares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShares.Share_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Shares_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Shares_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShare_PathNull() As Boolean
            Return Me.IsNull(Me.tableShares.Share_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShare_PathNull()
            Me(Me.tableShares.Share_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShare_TypeNull() As Boolean
            Return Me.IsNull(Me.tableShares.Share_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShare_TypeNull()
            Me(Me.tableShares.Share_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPermissionsRows() As PermissionsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Permissions_Shares")),PermissionsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SoftwareRow
        Inherits Global.System.Data.DataRow
        
        Private tableSoftware As SoftwareDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSoftware = CType(Me.Table,SoftwareDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Software() As String
            Get
                Return CType(Me(Me.tableSoftware.ID_SoftwareColumn),String)
            End Get
            Set
                Me(Me.tableSoftware.ID_SoftwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software() As String
            Get
                Return CType(Me(Me.tableSoftware.SoftwareColumn),String)
            End Get
            Set
                Me(Me.tableSoftware.SoftwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software_Vendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoftware.Software_VendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software_Vendor' in table 'Software' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoftware.Software_VendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoftware.Software_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software_Version' in table 'Software' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoftware.Software_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software_InstallDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSoftware.Software_InstallDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software_InstallDate' in table 'Software' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoftware.Software_InstallDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software_InstallSrc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSoftware.Software_InstallSrcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software_InstallSrc' in table 'Software' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSoftware.Software_InstallSrcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOSRow() As SOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Software_FK00")),SOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Software_FK00"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoftware_VendorNull() As Boolean
            Return Me.IsNull(Me.tableSoftware.Software_VendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoftware_VendorNull()
            Me(Me.tableSoftware.Software_VendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoftware_VersionNull() As Boolean
            Return Me.IsNull(Me.tableSoftware.Software_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoftware_VersionNull()
            Me(Me.tableSoftware.Software_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoftware_InstallDateNull() As Boolean
            Return Me.IsNull(Me.tableSoftware.Software_InstallDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoftware_InstallDateNull()
            Me(Me.tableSoftware.Software_InstallDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoftware_InstallSrcNull() As Boolean
            Return Me.IsNull(Me.tableSoftware.Software_InstallSrcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoftware_InstallSrcNull()
            Me(Me.tableSoftware.Software_InstallSrcColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOS As SOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOS = CType(Me.Table,SOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableSOS.IDColumn),String)
            End Get
            Set
                Me(Me.tableSOS.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.PC_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_Name' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.PC_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_Domain() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.PC_DomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_Domain' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.PC_DomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_Model() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.PC_ModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_Model' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.PC_ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsAdmin() As Boolean
            Get
                Return CType(Me(Me.tableSOS.IsAdminColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.IsAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecordType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.RecordTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecordType' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.RecordTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.PC_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PC_Comment' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.PC_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSOS.CurrentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentDate' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.CurrentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.IP_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Address' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.IP_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAC_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.MAC_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAC_Address' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.MAC_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.NetCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetCard' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.NetCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DHCP() As Boolean
            Get
                Return CType(Me(Me.tableSOS.DHCPColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.DHCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Net_Services() As Boolean
            Get
                Return CType(Me(Me.tableSOS.Net_ServicesColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.Net_ServicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.OSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.OSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OS_Build() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.OS_BuildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OS_Build' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.OS_BuildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.CPU_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Type' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.CPU_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Speed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOS.CPU_SpeedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Speed' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.CPU_SpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOS.CPU_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU_Count' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.CPU_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOS.MemoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memory' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.MemoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_Size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Disk_SizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_Size' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Disk_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_Free() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Disk_FreeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_Free' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Disk_FreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disk_Count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Disk_CountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disk_Count' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Disk_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CDROM() As Boolean
            Get
                Return CType(Me(Me.tableSOS.CDROMColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.CDROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoundCard() As Boolean
            Get
                Return CType(Me(Me.tableSOS.SoundCardColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.SoundCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modem() As Boolean
            Get
                Return CType(Me(Me.tableSOS.ModemColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.ModemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCMCIA() As Boolean
            Get
                Return CType(Me(Me.tableSOS.PCMCIAColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.PCMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCSI() As Boolean
            Get
                Return CType(Me(Me.tableSOS.SCSIColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.SCSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USB() As Boolean
            Get
                Return CType(Me(Me.tableSOS.USBColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.USBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SmartCard() As Boolean
            Get
                Return CType(Me(Me.tableSOS.SmartCardColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOS.SmartCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Printer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.PrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Install_Rev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Install_RevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Install_Rev' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Install_RevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Install_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Install_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Install_Date' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Install_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSOffice_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.MSOffice_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSOffice_Version' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.MSOffice_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IE_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.IE_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IE_Version' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.IE_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Virus_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOS.Virus_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virus_Version' in table 'SOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOS.Virus_VersionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
