'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccessLogDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class AccessLogDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccActivated As AccActivatedDataTable
    
    Private tableAccCreated As AccCreatedDataTable
    
    Private tableBilling As BillingDataTable
    
    Private tableBoot As BootDataTable
    
    Private tableDeviceAlarm As DeviceAlarmDataTable
    
    Private tableDeviceInfo As DeviceInfoDataTable
    
    Private tableLoggedIn As LoggedInDataTable
    
    Private tableManager As ManagerDataTable
    
    Private tableSyslogInfo As SyslogInfoDataTable
    
    Private tableTrace As TraceDataTable
    
    Private tableWireless As WirelessDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AccActivated")) Is Nothing) Then
                MyBase.Tables.Add(New AccActivatedDataTable(ds.Tables("AccActivated")))
            End If
            If (Not (ds.Tables("AccCreated")) Is Nothing) Then
                MyBase.Tables.Add(New AccCreatedDataTable(ds.Tables("AccCreated")))
            End If
            If (Not (ds.Tables("Billing")) Is Nothing) Then
                MyBase.Tables.Add(New BillingDataTable(ds.Tables("Billing")))
            End If
            If (Not (ds.Tables("Boot")) Is Nothing) Then
                MyBase.Tables.Add(New BootDataTable(ds.Tables("Boot")))
            End If
            If (Not (ds.Tables("DeviceAlarm")) Is Nothing) Then
                MyBase.Tables.Add(New DeviceAlarmDataTable(ds.Tables("DeviceAlarm")))
            End If
            If (Not (ds.Tables("DeviceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New DeviceInfoDataTable(ds.Tables("DeviceInfo")))
            End If
            If (Not (ds.Tables("LoggedIn")) Is Nothing) Then
                MyBase.Tables.Add(New LoggedInDataTable(ds.Tables("LoggedIn")))
            End If
            If (Not (ds.Tables("Manager")) Is Nothing) Then
                MyBase.Tables.Add(New ManagerDataTable(ds.Tables("Manager")))
            End If
            If (Not (ds.Tables("SyslogInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SyslogInfoDataTable(ds.Tables("SyslogInfo")))
            End If
            If (Not (ds.Tables("Trace")) Is Nothing) Then
                MyBase.Tables.Add(New TraceDataTable(ds.Tables("Trace")))
            End If
            If (Not (ds.Tables("Wireless")) Is Nothing) Then
                MyBase.Tables.Add(New WirelessDataTable(ds.Tables("Wireless")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccActivated() As AccActivatedDataTable
        Get
            Return Me.tableAccActivated
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccCreated() As AccCreatedDataTable
        Get
            Return Me.tableAccCreated
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Billing() As BillingDataTable
        Get
            Return Me.tableBilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Boot() As BootDataTable
        Get
            Return Me.tableBoot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeviceAlarm() As DeviceAlarmDataTable
        Get
            Return Me.tableDeviceAlarm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeviceInfo() As DeviceInfoDataTable
        Get
            Return Me.tableDeviceInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoggedIn() As LoggedInDataTable
        Get
            Return Me.tableLoggedIn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Manager() As ManagerDataTable
        Get
            Return Me.tableManager
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SyslogInfo() As SyslogInfoDataTable
        Get
            Return Me.tableSyslogInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Trace() As TraceDataTable
        Get
            Return Me.tableTrace
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Wireless() As WirelessDataTable
        Get
            Return Me.tableWireless
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AccessLogDataSet = CType(MyBase.Clone,AccessLogDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccActivated")) Is Nothing) Then
                MyBase.Tables.Add(New AccActivatedDataTable(ds.Tables("AccActivated")))
            End If
            If (Not (ds.Tables("AccCreated")) Is Nothing) Then
                MyBase.Tables.Add(New AccCreatedDataTable(ds.Tables("AccCreated")))
            End If
            If (Not (ds.Tables("Billing")) Is Nothing) Then
                MyBase.Tables.Add(New BillingDataTable(ds.Tables("Billing")))
            End If
            If (Not (ds.Tables("Boot")) Is Nothing) Then
                MyBase.Tables.Add(New BootDataTable(ds.Tables("Boot")))
            End If
            If (Not (ds.Tables("DeviceAlarm")) Is Nothing) Then
                MyBase.Tables.Add(New DeviceAlarmDataTable(ds.Tables("DeviceAlarm")))
            End If
            If (Not (ds.Tables("DeviceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New DeviceInfoDataTable(ds.Tables("DeviceInfo")))
            End If
            If (Not (ds.Tables("LoggedIn")) Is Nothing) Then
                MyBase.Tables.Add(New LoggedInDataTable(ds.Tables("LoggedIn")))
            End If
            If (Not (ds.Tables("Manager")) Is Nothing) Then
                MyBase.Tables.Add(New ManagerDataTable(ds.Tables("Manager")))
            End If
            If (Not (ds.Tables("SyslogInfo")) Is Nothing) Then
                MyBase.Tables.Add(New SyslogInfoDataTable(ds.Tables("SyslogInfo")))
            End If
            If (Not (ds.Tables("Trace")) Is Nothing) Then
                MyBase.Tables.Add(New TraceDataTable(ds.Tables("Trace")))
            End If
            If (Not (ds.Tables("Wireless")) Is Nothing) Then
                MyBase.Tables.Add(New WirelessDataTable(ds.Tables("Wireless")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccActivated = CType(MyBase.Tables("AccActivated"),AccActivatedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccActivated) Is Nothing) Then
                Me.tableAccActivated.InitVars
            End If
        End If
        Me.tableAccCreated = CType(MyBase.Tables("AccCreated"),AccCreatedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccCreated) Is Nothing) Then
                Me.tableAccCreated.InitVars
            End If
        End If
        Me.tableBilling = CType(MyBase.Tables("Billing"),BillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling) Is Nothing) Then
                Me.tableBilling.InitVars
            End If
        End If
        Me.tableBoot = CType(MyBase.Tables("Boot"),BootDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoot) Is Nothing) Then
                Me.tableBoot.InitVars
            End If
        End If
        Me.tableDeviceAlarm = CType(MyBase.Tables("DeviceAlarm"),DeviceAlarmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeviceAlarm) Is Nothing) Then
                Me.tableDeviceAlarm.InitVars
            End If
        End If
        Me.tableDeviceInfo = CType(MyBase.Tables("DeviceInfo"),DeviceInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeviceInfo) Is Nothing) Then
                Me.tableDeviceInfo.InitVars
            End If
        End If
        Me.tableLoggedIn = CType(MyBase.Tables("LoggedIn"),LoggedInDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoggedIn) Is Nothing) Then
                Me.tableLoggedIn.InitVars
            End If
        End If
        Me.tableManager = CType(MyBase.Tables("Manager"),ManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManager) Is Nothing) Then
                Me.tableManager.InitVars
            End If
        End If
        Me.tableSyslogInfo = CType(MyBase.Tables("SyslogInfo"),SyslogInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSyslogInfo) Is Nothing) Then
                Me.tableSyslogInfo.InitVars
            End If
        End If
        Me.tableTrace = CType(MyBase.Tables("Trace"),TraceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrace) Is Nothing) Then
                Me.tableTrace.InitVars
            End If
        End If
        Me.tableWireless = CType(MyBase.Tables("Wireless"),WirelessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireless) Is Nothing) Then
                Me.tableWireless.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AccessLogDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccessLogDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccActivated = New AccActivatedDataTable()
        MyBase.Tables.Add(Me.tableAccActivated)
        Me.tableAccCreated = New AccCreatedDataTable()
        MyBase.Tables.Add(Me.tableAccCreated)
        Me.tableBilling = New BillingDataTable()
        MyBase.Tables.Add(Me.tableBilling)
        Me.tableBoot = New BootDataTable()
        MyBase.Tables.Add(Me.tableBoot)
        Me.tableDeviceAlarm = New DeviceAlarmDataTable()
        MyBase.Tables.Add(Me.tableDeviceAlarm)
        Me.tableDeviceInfo = New DeviceInfoDataTable()
        MyBase.Tables.Add(Me.tableDeviceInfo)
        Me.tableLoggedIn = New LoggedInDataTable()
        MyBase.Tables.Add(Me.tableLoggedIn)
        Me.tableManager = New ManagerDataTable()
        MyBase.Tables.Add(Me.tableManager)
        Me.tableSyslogInfo = New SyslogInfoDataTable()
        MyBase.Tables.Add(Me.tableSyslogInfo)
        Me.tableTrace = New TraceDataTable()
        MyBase.Tables.Add(Me.tableTrace)
        Me.tableWireless = New WirelessDataTable()
        MyBase.Tables.Add(Me.tableWireless)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccActivated() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccCreated() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBilling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBoot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeviceAlarm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDeviceInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLoggedIn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeManager() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSyslogInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrace() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireless() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AccessLogDataSet = New AccessLogDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AccActivatedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDataOra As Global.System.Data.DataColumn
        
        Private columnHostName As Global.System.Data.DataColumn
        
        Private columnHostMAC As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnUserIP As Global.System.Data.DataColumn
        
        Private columnUserMAC As Global.System.Data.DataColumn
        
        Private columnInterfaceType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccActivated"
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
        Public ReadOnly Property DataOraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataOra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HostNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HostMACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostMAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserMACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserMAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InterfaceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterfaceType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccActivatedRow
            Get
                Return CType(Me.Rows(index),AccActivatedRow)
            End Get
        End Property
        
        Public Event AccActivatedRowChanging As AccActivatedRowChangeEventHandler
        
        Public Event AccActivatedRowChanged As AccActivatedRowChangeEventHandler
        
        Public Event AccActivatedRowDeleting As AccActivatedRowChangeEventHandler
        
        Public Event AccActivatedRowDeleted As AccActivatedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAccActivatedRow(ByVal row As AccActivatedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAccActivatedRow(ByVal DataOra As Date, ByVal HostName As String, ByVal HostMAC As String, ByVal UserName As String, ByVal UserIP As String, ByVal UserMAC As String, ByVal InterfaceType As String) As AccActivatedRow
            Dim rowAccActivatedRow As AccActivatedRow = CType(Me.NewRow,AccActivatedRow)
            Dim columnValuesArray() As Object = New Object() {DataOra, HostName, HostMAC, UserName, UserIP, UserMAC, InterfaceType}
            rowAccActivatedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccActivatedRow)
            Return rowAccActivatedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccActivatedDataTable = CType(MyBase.Clone,AccActivatedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccActivatedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDataOra = MyBase.Columns("DataOra")
            Me.columnHostName = MyBase.Columns("HostName")
            Me.columnHostMAC = MyBase.Columns("HostMAC")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnUserIP = MyBase.Columns("UserIP")
            Me.columnUserMAC = MyBase.Columns("UserMAC")
            Me.columnInterfaceType = MyBase.Columns("InterfaceType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDataOra = New Global.System.Data.DataColumn("DataOra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOra)
            Me.columnHostName = New Global.System.Data.DataColumn("HostName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostName)
            Me.columnHostMAC = New Global.System.Data.DataColumn("HostMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostMAC)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnUserIP = New Global.System.Data.DataColumn("UserIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIP)
            Me.columnUserMAC = New Global.System.Data.DataColumn("UserMAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserMAC)
            Me.columnInterfaceType = New Global.System.Data.DataColumn("InterfaceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterfaceType)
            Me.columnHostName.MaxLength = 50
            Me.columnHostMAC.MaxLength = 50
            Me.columnUserName.MaxLength = 50
            Me.columnUserIP.MaxLength = 50
            Me.columnUserMAC.MaxLength = 50
            Me.columnInterfaceType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAccActivatedRow() As AccActivatedRow
            Return CType(Me.NewRow,AccActivatedRow)
        End Function
        
    End Class
    
End Class
