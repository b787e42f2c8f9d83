Option Strict Off
Option Explicit On

Partial Public Class SOSOSDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class SOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IE_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIE_Version
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Virus_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirus_Version
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Virus_DefsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirus_Defs
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Virus_ScanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirus_Scan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AutoUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoUpdate
            End Get
        End Property

#Region "SOSDataTable.Count Property"

        ''' <summary>
        ''' Gets the number of rows in the table.
        ''' </summary>
        ''' <value>Returns the row count</value>
        <Global.System.ComponentModel.Browsable(False), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

#End Region


#Region "SOSDataTable.this[] Accessor"

        ''' <summary>
        ''' Creates typed DataTable's row indexer property.
        ''' </summary>
        ''' <value>Returns the indexed SOSRow</value>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOSRow
            Get
                Return CType(Me.Rows(index), SOSRow)
            End Get
        End Property

#End Region


#Region "SOSDataTable.SOSRowChanging Event"

        Public Event SOSRowChanging As SOSRowChangeEventHandler

#End Region


#Region "SOSDataTable.SOSRowChanged Event"

        Public Event SOSRowChanged As SOSRowChangeEventHandler

#End Region


#Region "SOSDataTable.SOSRowDeleting Event"

        Public Event SOSRowDeleting As SOSRowChangeEventHandler

#End Region


#Region "SOSDataTable.SOSRowDeleted Event"

        Public Event SOSRowDeleted As SOSRowChangeEventHandler

#End Region


#Region "SOSDataTable.AddSOSRow Method"

        ''' <summary>
        ''' Adds a typed row to the data table.
        ''' </summary>
        ''' <param name="row">Row to add</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSOSRow(ByVal row As SOSRow)
            Me.Rows.Add(row)
        End Sub

#End Region


#Region "SOSDataTable.AddSOSRow Method"

        ''' <summary>
        ''' Adds a typed row to the data table.
        ''' </summary>
        ''' <param name="ID">ID column value</param>
        ''' <param name="PC_Name">PC_Name column value</param>
        ''' <param name="PC_Domain">PC_Domain column value</param>
        ''' <param name="PC_Model">PC_Model column value</param>
        ''' <param name="UserName">UserName column value</param>
        ''' <param name="IsAdmin">IsAdmin column value</param>
        ''' <param name="RecordType">RecordType column value</param>
        ''' <param name="PC_Comment">PC_Comment column value</param>
        ''' <param name="CurrentDate">CurrentDate column value</param>
        ''' <param name="IP_Address">IP_Address column value</param>
        ''' <param name="MAC_Address">MAC_Address column value</param>
        ''' <param name="NetCard">NetCard column value</param>
        ''' <param name="DHCP">DHCP column value</param>
        ''' <param name="Net_Services">Net_Services column value</param>
        ''' <param name="OS">OS column value</param>
        ''' <param name="OS_Build">OS_Build column value</param>
        ''' <param name="CPU_Type">CPU_Type column value</param>
        ''' <param name="CPU_Speed">CPU_Speed column value</param>
        ''' <param name="CPU_Count">CPU_Count column value</param>
        ''' <param name="Memory">Memory column value</param>
        ''' <param name="Disk_Size">Disk_Size column value</param>
        ''' <param name="Disk_Free">Disk_Free column value</param>
        ''' <param name="Disk_Count">Disk_Count column value</param>
        ''' <param name="CDROM">CDROM column value</param>
        ''' <param name="SoundCard">SoundCard column value</param>
        ''' <param name="Modem">Modem column value</param>
        ''' <param name="PCMCIA">PCMCIA column value</param>
        ''' <param name="SCSI">SCSI column value</param>
        ''' <param name="USB">USB column value</param>
        ''' <param name="SmartCard">SmartCard column value</param>
        ''' <param name="Printer">Printer column value</param>
        ''' <param name="Install_Rev">Install_Rev column value</param>
        ''' <param name="Install_Date">Install_Date column value</param>
        ''' <param name="MSOffice_Version">MSOffice_Version column value</param>
        ''' <param name="IE_Version">IE_Version column value</param>
        ''' <param name="Virus_Version">Virus_Version column value</param>
        ''' <param name="Virus_Defs">Virus_Defs column value</param>
        ''' <param name="Virus_Scan">Virus_Scan column value</param>
        ''' <param name="AutoUpdate">AutoUpdate column value</param>
        ''' <returns>Returns the typed added row</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSOSRow(ByVal ID As String, ByVal PC_Name As String, ByVal PC_Domain As String, ByVal PC_Model As String, ByVal UserName As String, ByVal IsAdmin As Boolean, ByVal RecordType As String, ByVal PC_Comment As String, ByVal CurrentDate As Date, ByVal IP_Address As String, ByVal MAC_Address As String, ByVal NetCard As String, ByVal DHCP As Boolean, ByVal Net_Services As Boolean, ByVal OS As String, ByVal OS_Build As String, ByVal CPU_Type As String, ByVal CPU_Speed As Integer, ByVal CPU_Count As Integer, ByVal Memory As Integer, ByVal Disk_Size As Integer, ByVal Disk_Free As Integer, ByVal Disk_Count As Integer, ByVal CDROM As Boolean, ByVal SoundCard As Boolean, ByVal Modem As Boolean, ByVal PCMCIA As Boolean, ByVal SCSI As Boolean, ByVal USB As Boolean, ByVal SmartCard As Boolean, ByVal Printer As String, ByVal Install_Rev As String, ByVal Install_Date As Date, ByVal MSOffice_Version As String, ByVal IE_Version As String, ByVal Virus_Version As String, ByVal Virus_Defs As Date, ByVal Virus_Scan As Date, ByVal AutoUpdate As Boolean) As SOSRow
            Dim rowSOSRow As SOSRow = CType(Me.NewRow, SOSRow)
            Dim columnValuesArray() As Object = New Object() {ID, PC_Name, PC_Domain, PC_Model, UserName, IsAdmin, RecordType, PC_Comment, CurrentDate, IP_Address, MAC_Address, NetCard, DHCP, Net_Services, OS, OS_Build, CPU_Type, CPU_Speed, CPU_Count, Memory, Disk_Size, Disk_Free, Disk_Count, CDROM, SoundCard, Modem, PCMCIA, SCSI, USB, SmartCard, Printer, Install_Rev, Install_Date, MSOffice_Version, IE_Version, Virus_Version, Virus_Defs, Virus_Scan, AutoUpdate}
            rowSOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOSRow)
            Return rowSOSRow
        End Function

#End Region


#Region "SOSDataTable.FindByID Method"

        ''' <summary>
        ''' Finds a typed row by its primary key.
        ''' </summary>
        ''' <param name="ID">ID column value</param>
        ''' <returns>Returns the row if found, otherwise Nothing</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As String) As SOSRow
            Return CType(Me.Rows.Find(New Object() {ID}), SOSRow)
        End Function

#End Region


#Region "SOSDataTable.GetEnumerator Method"

        ''' <summary>
        ''' Gets an enumerator for the rows.
        ''' </summary>
        ''' <returns>The enumerator created</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

#End Region


#Region "SOSDataTable.Clone Method"

        ''' <summary>
        ''' Clones this table's structure, copies all indexes, schema, and constraints.
        ''' </summary>
        ''' <returns>Returns a cloned copy of this table</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOSDataTable = CType(MyBase.Clone, SOSDataTable)
            cln.InitVars()
            Return cln
        End Function


#End Region


#Region "SOSDataTable.CreateInstance Method"

        ''' <summary>
        ''' Creates a new instance of the DataTable class.
        ''' </summary>
        ''' <returns>Returns a new SOSDataTable object.</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOSDataTable()
        End Function

#End Region


#Region "SOSDataTable.InitVars Method"

        ''' <summary>
        ''' Initializes the DataColumn fields from the table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPC_Name = MyBase.Columns("PC_Name")
            Me.columnPC_Domain = MyBase.Columns("PC_Domain")
            Me.columnPC_Model = MyBase.Columns("PC_Model")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnIsAdmin = MyBase.Columns("IsAdmin")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnPC_Comment = MyBase.Columns("PC_Comment")
            Me.columnCurrentDate = MyBase.Columns("CurrentDate")
            Me.columnIP_Address = MyBase.Columns("IP_Address")
            Me.columnMAC_Address = MyBase.Columns("MAC_Address")
            Me.columnNetCard = MyBase.Columns("NetCard")
            Me.columnDHCP = MyBase.Columns("DHCP")
            Me.columnNet_Services = MyBase.Columns("Net_Services")
            Me.columnOS = MyBase.Columns("OS")
            Me.columnOS_Build = MyBase.Columns("OS_Build")
            Me.columnCPU_Type = MyBase.Columns("CPU_Type")
            Me.columnCPU_Speed = MyBase.Columns("CPU_Speed")
            Me.columnCPU_Count = MyBase.Columns("CPU_Count")
            Me.columnMemory = MyBase.Columns("Memory")
            Me.columnDisk_Size = MyBase.Columns("Disk_Size")
            Me.columnDisk_Free = MyBase.Columns("Disk_Free")
            Me.columnDisk_Count = MyBase.Columns("Disk_Count")
            Me.columnCDROM = MyBase.Columns("CDROM")
            Me.columnSoundCard = MyBase.Columns("SoundCard")
            Me.columnModem = MyBase.Columns("Modem")
            Me.columnPCMCIA = MyBase.Columns("PCMCIA")
            Me.columnSCSI = MyBase.Columns("SCSI")
            Me.columnUSB = MyBase.Columns("USB")
            Me.columnSmartCard = MyBase.Columns("SmartCard")
            Me.columnPrinter = MyBase.Columns("Printer")
            Me.columnInstall_Rev = MyBase.Columns("Install_Rev")
            Me.columnInstall_Date = MyBase.Columns("Install_Date")
            Me.columnMSOffice_Version = MyBase.Columns("MSOffice_Version")
            Me.columnIE_Version = MyBase.Columns("IE_Version")
            Me.columnVirus_Version = MyBase.Columns("Virus_Version")
            Me.columnVirus_Defs = MyBase.Columns("Virus_Defs")
            Me.columnVirus_Scan = MyBase.Columns("Virus_Scan")
            Me.columnAutoUpdate = MyBase.Columns("AutoUpdate")
        End Sub

#End Region


#Region "SOSDataTable.InitClass Method"

        ''' <summary>
        ''' Creates the DataColumn objects and constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPC_Name = New Global.System.Data.DataColumn("PC_Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_Name)
            Me.columnPC_Domain = New Global.System.Data.DataColumn("PC_Domain", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_Domain)
            Me.columnPC_Model = New Global.System.Data.DataColumn("PC_Model", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_Model)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnIsAdmin = New Global.System.Data.DataColumn("IsAdmin", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAdmin)
            Me.columnRecordType = New Global.System.Data.DataColumn("RecordType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            Me.columnPC_Comment = New Global.System.Data.DataColumn("PC_Comment", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_Comment)
            Me.columnCurrentDate = New Global.System.Data.DataColumn("CurrentDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentDate)
            Me.columnIP_Address = New Global.System.Data.DataColumn("IP_Address", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Address)
            Me.columnMAC_Address = New Global.System.Data.DataColumn("MAC_Address", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAC_Address)
            Me.columnNetCard = New Global.System.Data.DataColumn("NetCard", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetCard)
            Me.columnDHCP = New Global.System.Data.DataColumn("DHCP", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDHCP)
            Me.columnNet_Services = New Global.System.Data.DataColumn("Net_Services", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Services)
            Me.columnOS = New Global.System.Data.DataColumn("OS", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS)
            Me.columnOS_Build = New Global.System.Data.DataColumn("OS_Build", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOS_Build)
            Me.columnCPU_Type = New Global.System.Data.DataColumn("CPU_Type", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPU_Type)
            Me.columnCPU_Speed = New Global.System.Data.DataColumn("CPU_Speed", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPU_Speed)
            Me.columnCPU_Count = New Global.System.Data.DataColumn("CPU_Count", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPU_Count)
            Me.columnMemory = New Global.System.Data.DataColumn("Memory", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemory)
            Me.columnDisk_Size = New Global.System.Data.DataColumn("Disk_Size", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisk_Size)
            Me.columnDisk_Free = New Global.System.Data.DataColumn("Disk_Free", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisk_Free)
            Me.columnDisk_Count = New Global.System.Data.DataColumn("Disk_Count", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisk_Count)
            Me.columnCDROM = New Global.System.Data.DataColumn("CDROM", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDROM)
            Me.columnSoundCard = New Global.System.Data.DataColumn("SoundCard", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoundCard)
            Me.columnModem = New Global.System.Data.DataColumn("Modem", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModem)
            Me.columnPCMCIA = New Global.System.Data.DataColumn("PCMCIA", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCMCIA)
            Me.columnSCSI = New Global.System.Data.DataColumn("SCSI", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCSI)
            Me.columnUSB = New Global.System.Data.DataColumn("USB", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSB)
            Me.columnSmartCard = New Global.System.Data.DataColumn("SmartCard", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartCard)
            Me.columnPrinter = New Global.System.Data.DataColumn("Printer", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrinter)
            Me.columnInstall_Rev = New Global.System.Data.DataColumn("Install_Rev", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstall_Rev)
            Me.columnInstall_Date = New Global.System.Data.DataColumn("Install_Date", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstall_Date)
            Me.columnMSOffice_Version = New Global.System.Data.DataColumn("MSOffice_Version", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSOffice_Version)
            Me.columnIE_Version = New Global.System.Data.DataColumn("IE_Version", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIE_Version)
            Me.columnVirus_Version = New Global.System.Data.DataColumn("Virus_Version", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Version)
            Me.columnVirus_Defs = New Global.System.Data.DataColumn("Virus_Defs", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Defs)
            Me.columnVirus_Scan = New Global.System.Data.DataColumn("Virus_Scan", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirus_Scan)
            Me.columnAutoUpdate = New Global.System.Data.DataColumn("AutoUpdate", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUpdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnID.MaxLength = 50
            Me.columnPC_Name.MaxLength = 50
            Me.columnPC_Domain.MaxLength = 100
            Me.columnPC_Model.MaxLength = 100
            Me.columnUserName.MaxLength = 50
            Me.columnIsAdmin.AllowDBNull = False
            Me.columnRecordType.MaxLength = 50
            Me.columnPC_Comment.MaxLength = 100
            Me.columnIP_Address.MaxLength = 50
            Me.columnMAC_Address.MaxLength = 50
            Me.columnNetCard.MaxLength = 100
            Me.columnDHCP.AllowDBNull = False
            Me.columnNet_Services.AllowDBNull = False
            Me.columnOS.MaxLength = 100
            Me.columnOS_Build.MaxLength = 50
            Me.columnCPU_Type.MaxLength = 100
            Me.columnCDROM.AllowDBNull = False
            Me.columnSoundCard.AllowDBNull = False
            Me.columnModem.AllowDBNull = False
            Me.columnPCMCIA.AllowDBNull = False
            Me.columnSCSI.AllowDBNull = False
            Me.columnUSB.AllowDBNull = False
            Me.columnSmartCard.AllowDBNull = False
            Me.columnPrinter.MaxLength = 150
            Me.columnInstall_Rev.MaxLength = 100
            Me.columnMSOffice_Version.MaxLength = 50
            Me.columnIE_Version.MaxLength = 50
            Me.columnVirus_Version.MaxLength = 50
            Me.columnAutoUpdate.AllowDBNull = False
        End Sub

#End Region


#Region "SOSDataTable.NewSOSRow Method"

        ''' <summary>
        ''' Creates a new typed row.
        ''' </summary>
        ''' <returns>Returns the created SOSRow</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSOSRow() As SOSRow
            Return CType(Me.NewRow, SOSRow)
        End Function

#End Region


#Region "SOSDataTable.NewRowFromBuilder Method"

        ''' <summary>
        ''' Creates a new typed row from an input DataRowBuilder
        ''' </summary>
        ''' <param name="builder">Builder to make new the row</param>
        ''' <returns>Returns the created row</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOSRow(builder)
        End Function

#End Region


#Region "SOSDataTable.GetRowType Method"

        ''' <summary>
        ''' Indicates what type of row to create
        ''' </summary>
        ''' <returns>Returns the SOSRow type for this table</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOSRow)
        End Function

#End Region


#Region "SOSDataTable.OnRowChanged Method"

        ''' <summary>
        ''' Raises the SOSRowChanged event.
        ''' </summary>
        ''' <param name="e">A DataRowChangeEventArgs that contains the event data.</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOSRowChangedEvent) Is Nothing) Then
                RaiseEvent SOSRowChanged(Me, New SOSRowChangeEvent(CType(e.Row, SOSRow), e.Action))
            End If
        End Sub

#End Region


#Region "SOSDataTable.OnRowChanging Method"

        ''' <summary>
        ''' Raises the SOSRowChanging event.
        ''' </summary>
        ''' <param name="e">A DataRowChangeEventArgs that contains the event data.</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOSRowChangingEvent) Is Nothing) Then
                RaiseEvent SOSRowChanging(Me, New SOSRowChangeEvent(CType(e.Row, SOSRow), e.Action))
            End If
        End Sub

#End Region


#Region "SOSDataTable.OnRowDeleted Method"

        ''' <summary>
        ''' Raises the SOSRowDeleted event.
        ''' </summary>
        ''' <param name="e">A DataRowChangeEventArgs that contains the event data.</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent SOSRowDeleted(Me, New SOSRowChangeEvent(CType(e.Row, SOSRow), e.Action))
            End If
        End Sub

#End Region


#Region "SOSDataTable.OnRowDeleting Method"

        ''' <summary>
        ''' Raises the SOSRowDeleting event.
        ''' </summary>
        ''' <param name="e">A DataRowChangeEventArgs that contains the event data.</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent SOSRowDeleting(Me, New SOSRowChangeEvent(CType(e.Row, SOSRow), e.Action))
            End If
        End Sub

#End Region


#Region "SOSDataTable.RemoveSOSRow Method"

        ''' <summary>
        ''' Removes a typed row from this table.
        ''' </summary>
        ''' <param name="row">Row to remove</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSOSRow(ByVal row As SOSRow)
            Me.Rows.Remove(row)
        End Sub

#End Region


#Region "SOSDataTable.GetTypedTableSchema Method"

        ''' <summary>
        ''' Gets the XML schema type of the typed table.
        ''' </summary>
        ''' <returns>Returns the Schema</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "SOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function

#End Region


    End Class

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SystemInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID_System As Global.System.Data.DataColumn

        Private columnSystem_Manufacturer As Global.System.Data.DataColumn

        Private columnSystem_Model As Global.System.Data.DataColumn

        Private columnSystem_SerialNumber As Global.System.Data.DataColumn

        Private columnSystem_UUID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "SystemInfo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ID_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_System
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property System_ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystem_Manufacturer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property System_ModelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystem_Model
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property System_SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystem_SerialNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property System_UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystem_UUID
            End Get
        End Property

#Region "SystemInfoDataTable.Count Property"

        ''' <summary>
        ''' Gets the number of rows in the table.
        ''' </summary>
        ''' <value>Returns the row count</value>
        <Global.System.ComponentModel.Browsable(False), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

#End Region


#Region "SystemInfoDataTable.this[] Accessor"

        ''' <summary>
        ''' Creates typed DataTable's row indexer property.
        ''' </summary>
        ''' <value>Returns the indexed SystemInfoRow</value>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SystemInfoRow
            Get
                Return CType(Me.Rows(index), SystemInfoRow)
            End Get
        End Property

#End Region


#Region "SystemInfoDataTable.SystemInfoRowChanging Event"

        Public Event SystemInfoRowChanging As SystemInfoRowChangeEventHandler
#End Region


#Region "SystemInfoDataTable.SystemInfoRowChanged Event"

        Public Event SystemInfoRowChanged As SystemInfoRowChangeEventHandler
#End Region


#Region "SystemInfoDataTable.SystemInfoRowDeleting Event"

        Public Event SystemInfoRowDeleting As SystemInfoRowChangeEventHandler
#End Region


#Region "SystemInfoDataTable.SystemInfoRowDeleted Event"

        Public Event SystemInfoRowDeleted As SystemInfoRowChangeEventHandler
#End Region


#Region "SystemInfoDataTable.AddSystemInfoRow Method"

        ''' <summary>
        ''' Adds a typed row to the data table.
        ''' </summary>
        ''' <param name="row">Row to add</param>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSystemInfoRow(ByVal row As SystemInfoRow)
            Me.Rows.Add(row)
        End Sub
#End Region


#Region "SystemInfoDataTable.AddSystemInfoRow Method"

        ''' <summary>
        ''' Adds a typed row to the data table.
        ''' </summary>
        ''' <param name="parentSOSRowBySystem_FK00">parent row by ID value</param>
        ''' <param name="System_Manufacturer">System_Manufacturer column value</param>
        ''' <param name="System_Model">System_Model column value</param>
        ''' <param name="System_SerialNumber">System_SerialNumber column value</param>
        ''' <param name="System_UUID">System_UUID column value</param>
        ''' <returns>Returns the typed added row</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSystemInfoRow(ByVal parentSOSRowBySystem_FK00 As SOSRow, ByVal System_Manufacturer As String, ByVal System_Model As String, ByVal System_SerialNumber As String, ByVal System_UUID As String) As SystemInfoRow
            Dim rowSystemInfoRow As SystemInfoRow = CType(Me.NewRow, SystemInfoRow)
            Dim columnValuesArray() As Object = New Object() {parentSOSRowBySystem_FK00(0), System_Manufacturer, System_Model, System_SerialNumber, System_UUID}
            rowSystemInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSystemInfoRow)
            Return rowSystemInfoRow
        End Function

#End Region


#Region "SystemInfoDataTable.FindByID_System Method"

        ''' <summary>
        ''' Finds a typed row by its primary key.
        ''' </summary>
        ''' <param name="ID_System">ID_System column value</param>
        ''' <returns>Returns the row if found, otherwise Nothing</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID_System(ByVal ID_System As String) As SystemInfoRow
            Return CType(Me.Rows.Find(New Object() {ID_System}), SystemInfoRow)
        End Function

#End Region


#Region "SystemInfoDataTable.GetEnumerator Method"

        ''' <summary>
        ''' Gets an enumerator for the rows.
        ''' </summary>
        ''' <returns>The enumerator created</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region


#Region "SystemInfoDataTable.Clone Method"

        ''' <summary>
        ''' Creates a copy of the table structure.
        ''' </summary>
        ''' <returns>Returns a new table object with cloned schema</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SystemInfoDataTable = CType(MyBase.Clone, SystemInfoDataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region


#Region "SystemInfoDataTable.CreateInstance Method"

        ''' <summary>
        ''' Creates a new instance of the DataTable class.
        ''' </summary>
        ''' <returns>Returns a new SystemInfoDataTable object.</returns>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SystemInfoDataTable()
        End Function

#End Region


#Region "SystemInfoDataTable.InitVars Method"

        ''' <summary>
        ''' Initializes the DataColumn fields from the table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID_System = MyBase.Columns("ID_System")
            Me.columnSystem_Manufacturer = MyBase.Columns("System_Manufacturer")
            Me.columnSystem_Model = MyBase.Columns("System_Model")
            Me.columnSystem_SerialNumber = MyBase.Columns("System_SerialNumber")
            Me.columnSystem_UUID = MyBase.Columns("System_UUID")
        End Sub

#End Region


    End Class

End Class
