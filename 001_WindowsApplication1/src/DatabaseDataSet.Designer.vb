'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableadv_contant As adv_contantDataTable
    
    Private tableadvertisment As advertismentDataTable
    
    Private tablecapabilities As capabilitiesDataTable
    
    Private tablecollege As collegeDataTable
    
    Private tabledept As deptDataTable
    
    Private tabledevices As devicesDataTable
    
    Private tablesource As sourceDataTable
    
    Private tableuser_group As user_groupDataTable
    
    Private tableusers As usersDataTable
    
    Private relationFK_adv_contant_advertisment As Global.System.Data.DataRelation
    
    Private relationFK_advertisment_source As Global.System.Data.DataRelation
    
    Private relationFK_capabilities_devices As Global.System.Data.DataRelation
    
    Private relationFK_college_source As Global.System.Data.DataRelation
    
    Private relationFK_dept_college As Global.System.Data.DataRelation
    
    Private relationFK_users_user_group As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("adv_contant")) Is Nothing) Then
                MyBase.Tables.Add(New adv_contantDataTable(ds.Tables("adv_contant")))
            End If
            If (Not (ds.Tables("advertisment")) Is Nothing) Then
                MyBase.Tables.Add(New advertismentDataTable(ds.Tables("advertisment")))
            End If
            If (Not (ds.Tables("capabilities")) Is Nothing) Then
                MyBase.Tables.Add(New capabilitiesDataTable(ds.Tables("capabilities")))
            End If
            If (Not (ds.Tables("college")) Is Nothing) Then
                MyBase.Tables.Add(New collegeDataTable(ds.Tables("college")))
            End If
            If (Not (ds.Tables("dept")) Is Nothing) Then
                MyBase.Tables.Add(New deptDataTable(ds.Tables("dept")))
            End If
            If (Not (ds.Tables("devices")) Is Nothing) Then
                MyBase.Tables.Add(New devicesDataTable(ds.Tables("devices")))
            End If
            If (Not (ds.Tables("source")) Is Nothing) Then
                MyBase.Tables.Add(New sourceDataTable(ds.Tables("source")))
            End If
            If (Not (ds.Tables("user_group")) Is Nothing) Then
                MyBase.Tables.Add(New user_groupDataTable(ds.Tables("user_group")))
            End If
            If (Not (ds.Tables("users")) Is Nothing) Then
                MyBase.Tables.Add(New usersDataTable(ds.Tables("users")))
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
    Public ReadOnly Property adv_contant() As adv_contantDataTable
        Get
            Return Me.tableadv_contant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property advertisment() As advertismentDataTable
        Get
            Return Me.tableadvertisment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property capabilities() As capabilitiesDataTable
        Get
            Return Me.tablecapabilities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property college() As collegeDataTable
        Get
            Return Me.tablecollege
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dept() As deptDataTable
        Get
            Return Me.tabledept
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property devices() As devicesDataTable
        Get
            Return Me.tabledevices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property source() As sourceDataTable
        Get
            Return Me.tablesource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property user_group() As user_groupDataTable
        Get
            Return Me.tableuser_group
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property users() As usersDataTable
        Get
            Return Me.tableusers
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
        Dim cln As DatabaseDataSet = CType(MyBase.Clone,DatabaseDataSet)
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
            If (Not (ds.Tables("adv_contant")) Is Nothing) Then
                MyBase.Tables.Add(New adv_contantDataTable(ds.Tables("adv_contant")))
            End If
            If (Not (ds.Tables("advertisment")) Is Nothing) Then
                MyBase.Tables.Add(New advertismentDataTable(ds.Tables("advertisment")))
            End If
            If (Not (ds.Tables("capabilities")) Is Nothing) Then
                MyBase.Tables.Add(New capabilitiesDataTable(ds.Tables("capabilities")))
            End If
            If (Not (ds.Tables("college")) Is Nothing) Then
                MyBase.Tables.Add(New collegeDataTable(ds.Tables("college")))
            End If
            If (Not (ds.Tables("dept")) Is Nothing) Then
                MyBase.Tables.Add(New deptDataTable(ds.Tables("dept")))
            End If
            If (Not (ds.Tables("devices")) Is Nothing) Then
                MyBase.Tables.Add(New devicesDataTable(ds.Tables("devices")))
            End If
            If (Not (ds.Tables("source")) Is Nothing) Then
                MyBase.Tables.Add(New sourceDataTable(ds.Tables("source")))
            End If
            If (Not (ds.Tables("user_group")) Is Nothing) Then
                MyBase.Tables.Add(New user_groupDataTable(ds.Tables("user_group")))
            End If
            If (Not (ds.Tables("users")) Is Nothing) Then
                MyBase.Tables.Add(New usersDataTable(ds.Tables("users")))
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableadv_contant = CType(MyBase.Tables("adv_contant"),adv_contantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadv_contant) Is Nothing) Then
                Me.tableadv_contant.InitVars
            End If
        End If
        Me.tableadvertisment = CType(MyBase.Tables("advertisment"),advertismentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadvertisment) Is Nothing) Then
                Me.tableadvertisment.InitVars
            End If
        End If
        Me.tablecapabilities = CType(MyBase.Tables("capabilities"),capabilitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapabilities) Is Nothing) Then
                Me.tablecapabilities.InitVars
            End If
        End If
        Me.tablecollege = CType(MyBase.Tables("college"),collegeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollege) Is Nothing) Then
                Me.tablecollege.InitVars
            End If
        End If
        Me.tabledept = CType(MyBase.Tables("dept"),deptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledept) Is Nothing) Then
                Me.tabledept.InitVars
            End If
        End If
        Me.tabledevices = CType(MyBase.Tables("devices"),devicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledevices) Is Nothing) Then
                Me.tabledevices.InitVars
            End If
        End If
        Me.tablesource = CType(MyBase.Tables("source"),sourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesource) Is Nothing) Then
                Me.tablesource.InitVars
            End If
        End If
        Me.tableuser_group = CType(MyBase.Tables("user_group"),user_groupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuser_group) Is Nothing) Then
                Me.tableuser_group.InitVars
            End If
        End If
        Me.tableusers = CType(MyBase.Tables("users"),usersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusers) Is Nothing) Then
                Me.tableusers.InitVars
            End If
        End If
        Me.relationFK_adv_contant_advertisment = Me.Relations("FK_adv_contant_advertisment")
        Me.relationFK_advertisment_source = Me.Relations("FK_advertisment_source")
        Me.relationFK_capabilities_devices = Me.Relations("FK_capabilities_devices")
        Me.relationFK_college_source = Me.Relations("FK_college_source")
        Me.relationFK_dept_college = Me.Relations("FK_dept_college")
        Me.relationFK_users_user_group = Me.Relations("FK_users_user_group")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableadv_contant = New adv_contantDataTable()
        MyBase.Tables.Add(Me.tableadv_contant)
        Me.tableadvertisment = New advertismentDataTable()
        MyBase.Tables.Add(Me.tableadvertisment)
        Me.tablecapabilities = New capabilitiesDataTable()
        MyBase.Tables.Add(Me.tablecapabilities)
        Me.tablecollege = New collegeDataTable()
        MyBase.Tables.Add(Me.tablecollege)
        Me.tabledept = New deptDataTable()
        MyBase.Tables.Add(Me.tabledept)
        Me.tabledevices = New devicesDataTable()
        MyBase.Tables.Add(Me.tabledevices)
        Me.tablesource = New sourceDataTable()
        MyBase.Tables.Add(Me.tablesource)
        Me.tableuser_group = New user_groupDataTable()
        MyBase.Tables.Add(Me.tableuser_group)
        Me.tableusers = New usersDataTable()
        MyBase.Tables.Add(Me.tableusers)
        Me.relationFK_adv_contant_advertisment = New Global.System.Data.DataRelation("FK_adv_contant_advertisment", New Global.System.Data.DataColumn() {Me.tableadvertisment.adv_idColumn}, New Global.System.Data.DataColumn() {Me.tableadv_contant.adv_idColumn}, false)
        Me.Relations.Add(Me.relationFK_adv_contant_advertisment)
        Me.relationFK_advertisment_source = New Global.System.Data.DataRelation("FK_advertisment_source", New Global.System.Data.DataColumn() {Me.tablesource.source_idColumn}, New Global.System.Data.DataColumn() {Me.tableadvertisment.source_idColumn}, false)
        Me.Relations.Add(Me.relationFK_advertisment_source)
        Me.relationFK_capabilities_devices = New Global.System.Data.DataRelation("FK_capabilities_devices", New Global.System.Data.DataColumn() {Me.tabledevices.idColumn}, New Global.System.Data.DataColumn() {Me.tablecapabilities.device_idColumn}, false)
        Me.Relations.Add(Me.relationFK_capabilities_devices)
        Me.relationFK_college_source = New Global.System.Data.DataRelation("FK_college_source", New Global.System.Data.DataColumn() {Me.tablesource.source_idColumn}, New Global.System.Data.DataColumn() {Me.tablecollege.source_idColumn}, false)
        Me.Relations.Add(Me.relationFK_college_source)
        Me.relationFK_dept_college = New Global.System.Data.DataRelation("FK_dept_college", New Global.System.Data.DataColumn() {Me.tablecollege.college_idColumn}, New Global.System.Data.DataColumn() {Me.tabledept.college_idColumn}, false)
        Me.Relations.Add(Me.relationFK_dept_college)
        Me.relationFK_users_user_group = New Global.System.Data.DataRelation("FK_users_user_group", New Global.System.Data.DataColumn() {Me.tableuser_group.group_idColumn}, New Global.System.Data.DataColumn() {Me.tableusers.group_idColumn}, false)
        Me.Relations.Add(Me.relationFK_users_user_group)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeadv_contant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeadvertisment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecapabilities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecollege() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedept() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedevices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeuser_group() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusers() As Boolean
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
        Dim ds As DatabaseDataSet = New DatabaseDataSet()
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
    Partial Public Class adv_contantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncounter As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnadv_id As Global.System.Data.DataColumn
        
        Private columnpath As Global.System.Data.DataColumn
        
        Private columntext As Global.System.Data.DataColumn
        
        Private columntype_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "adv_contant"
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
        Public ReadOnly Property counterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adv_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadv_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property type_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As adv_contantRow
            Get
                Return CType(Me.Rows(index),adv_contantRow)
            End Get
        End Property
        
        Public Event adv_contantRowChanging As adv_contantRowChangeEventHandler
        
        Public Event adv_contantRowChanged As adv_contantRowChangeEventHandler
        
        Public Event adv_contantRowDeleting As adv_contantRowChangeEventHandler
        
        Public Event adv_contantRowDeleted As adv_contantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addadv_contantRow(ByVal row As adv_contantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addadv_contantRow(ByVal counter As Integer, ByVal type As Integer, ByVal parentadvertismentRowByFK_adv_contant_advertisment As advertismentRow, ByVal path As String, ByVal text As String, ByVal type_name As String) As adv_contantRow
            Dim rowadv_contantRow As adv_contantRow = CType(Me.NewRow,adv_contantRow)
            rowadv_contantRow.ItemArray = New Object() {counter, type, parentadvertismentRowByFK_adv_contant_advertisment(0), path, text, type_name}
            Me.Rows.Add(rowadv_contantRow)
            Return rowadv_contantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycounter(ByVal counter As Integer) As adv_contantRow
            Return CType(Me.Rows.Find(New Object() {counter}),adv_contantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As adv_contantDataTable = CType(MyBase.Clone,adv_contantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New adv_contantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncounter = MyBase.Columns("counter")
            Me.columntype = MyBase.Columns("type")
            Me.columnadv_id = MyBase.Columns("adv_id")
            Me.columnpath = MyBase.Columns("path")
            Me.columntext = MyBase.Columns("text")
            Me.columntype_name = MyBase.Columns("type_name")
        End Sub
        
    End Class
    
End Class
