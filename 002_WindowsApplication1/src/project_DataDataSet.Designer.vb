Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("project_DataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class project_DataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableacadamic_situation As acadamic_situationDataTable
    
    Private tableadministrator As administratorDataTable
    
    Private tablecollege As collegeDataTable
    
    Private tableconvervion As convervionDataTable
    
    Private tablecourses As coursesDataTable
    
    Private tablecoursestype As coursestypeDataTable
    
    Private tabledepartment As departmentDataTable
    
    Private tablefinancial_status As financial_statusDataTable
    
    Private tablemajor As majorDataTable
    
    Private tableregcuorses As regcuorsesDataTable
    
    Private tablestudent As studentDataTable
    
    Private tablewarning As warningDataTable
    
    Private relationFK_acadamic_situation_student As Global.System.Data.DataRelation
    
    Private relationFK_convervion_student As Global.System.Data.DataRelation
    
    Private relationFK_courses_coursestype As Global.System.Data.DataRelation
    
    Private relationFK_department_college As Global.System.Data.DataRelation
    
    Private relationFK_financial_status_student As Global.System.Data.DataRelation
    
    Private relationFK_major_department As Global.System.Data.DataRelation
    
    Private relationFK_regcuorses_courses As Global.System.Data.DataRelation
    
    Private relationFK_regcuorses_student As Global.System.Data.DataRelation
    
    Private relationFK_student_major As Global.System.Data.DataRelation
    
    Private relationFK_warning_student As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("acadamic situation")) Is Nothing) Then
                MyBase.Tables.Add(New acadamic_situationDataTable(ds.Tables("acadamic situation")))
            End If
            If (Not (ds.Tables("administrator")) Is Nothing) Then
                MyBase.Tables.Add(New administratorDataTable(ds.Tables("administrator")))
            End If
            If (Not (ds.Tables("college")) Is Nothing) Then
                MyBase.Tables.Add(New collegeDataTable(ds.Tables("college")))
            End If
            If (Not (ds.Tables("convervion")) Is Nothing) Then
                MyBase.Tables.Add(New convervionDataTable(ds.Tables("convervion")))
            End If
            If (Not (ds.Tables("courses")) Is Nothing) Then
                MyBase.Tables.Add(New coursesDataTable(ds.Tables("courses")))
            End If
            If (Not (ds.Tables("coursestype")) Is Nothing) Then
                MyBase.Tables.Add(New coursestypeDataTable(ds.Tables("coursestype")))
            End If
            If (Not (ds.Tables("department")) Is Nothing) Then
                MyBase.Tables.Add(New departmentDataTable(ds.Tables("department")))
            End If
            If (Not (ds.Tables("financial status")) Is Nothing) Then
                MyBase.Tables.Add(New financial_statusDataTable(ds.Tables("financial status")))
            End If
            If (Not (ds.Tables("major")) Is Nothing) Then
                MyBase.Tables.Add(New majorDataTable(ds.Tables("major")))
            End If
            If (Not (ds.Tables("regcuorses")) Is Nothing) Then
                MyBase.Tables.Add(New regcuorsesDataTable(ds.Tables("regcuorses")))
            End If
            If (Not (ds.Tables("student")) Is Nothing) Then
                MyBase.Tables.Add(New studentDataTable(ds.Tables("student")))
            End If
            If (Not (ds.Tables("warning")) Is Nothing) Then
                MyBase.Tables.Add(New warningDataTable(ds.Tables("warning")))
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
    Public ReadOnly Property acadamic_situation() As acadamic_situationDataTable
        Get
            Return Me.tableacadamic_situation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property administrator() As administratorDataTable
        Get
            Return Me.tableadministrator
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
    Public ReadOnly Property convervion() As convervionDataTable
        Get
            Return Me.tableconvervion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property courses() As coursesDataTable
        Get
            Return Me.tablecourses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property coursestype() As coursestypeDataTable
        Get
            Return Me.tablecoursestype
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property department() As departmentDataTable
        Get
            Return Me.tabledepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property financial_status() As financial_statusDataTable
        Get
            Return Me.tablefinancial_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property major() As majorDataTable
        Get
            Return Me.tablemajor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property regcuorses() As regcuorsesDataTable
        Get
            Return Me.tableregcuorses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property student() As studentDataTable
        Get
            Return Me.tablestudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property warning() As warningDataTable
        Get
            Return Me.tablewarning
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
        Dim cln As project_DataDataSet = CType(MyBase.Clone,project_DataDataSet)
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
            If (Not (ds.Tables("acadamic situation")) Is Nothing) Then
                MyBase.Tables.Add(New acadamic_situationDataTable(ds.Tables("acadamic situation")))
            End If
            If (Not (ds.Tables("administrator")) Is Nothing) Then
                MyBase.Tables.Add(New administratorDataTable(ds.Tables("administrator")))
            End If
            If (Not (ds.Tables("college")) Is Nothing) Then
                MyBase.Tables.Add(New collegeDataTable(ds.Tables("college")))
            End If
            If (Not (ds.Tables("convervion")) Is Nothing) Then
                MyBase.Tables.Add(New convervionDataTable(ds.Tables("convervion")))
            End If
            If (Not (ds.Tables("courses")) Is Nothing) Then
                MyBase.Tables.Add(New coursesDataTable(ds.Tables("courses")))
            End If
            If (Not (ds.Tables("coursestype")) Is Nothing) Then
                MyBase.Tables.Add(New coursestypeDataTable(ds.Tables("coursestype")))
            End If
            If (Not (ds.Tables("department")) Is Nothing) Then
                MyBase.Tables.Add(New departmentDataTable(ds.Tables("department")))
            End If
            If (Not (ds.Tables("financial status")) Is Nothing) Then
                MyBase.Tables.Add(New financial_statusDataTable(ds.Tables("financial status")))
            End If
            If (Not (ds.Tables("major")) Is Nothing) Then
                MyBase.Tables.Add(New majorDataTable(ds.Tables("major")))
            End If
            If (Not (ds.Tables("regcuorses")) Is Nothing) Then
                MyBase.Tables.Add(New regcuorsesDataTable(ds.Tables("regcuorses")))
            End If
            If (Not (ds.Tables("student")) Is Nothing) Then
                MyBase.Tables.Add(New studentDataTable(ds.Tables("student")))
            End If
            If (Not (ds.Tables("warning")) Is Nothing) Then
                MyBase.Tables.Add(New warningDataTable(ds.Tables("warning")))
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
        Me.tableacadamic_situation = CType(MyBase.Tables("acadamic situation"),acadamic_situationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacadamic_situation) Is Nothing) Then
                Me.tableacadamic_situation.InitVars
            End If
        End If
        Me.tableadministrator = CType(MyBase.Tables("administrator"),administratorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadministrator) Is Nothing) Then
                Me.tableadministrator.InitVars
            End If
        End If
        Me.tablecollege = CType(MyBase.Tables("college"),collegeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollege) Is Nothing) Then
                Me.tablecollege.InitVars
            End If
        End If
        Me.tableconvervion = CType(MyBase.Tables("convervion"),convervionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconvervion) Is Nothing) Then
                Me.tableconvervion.InitVars
            End If
        End If
        Me.tablecourses = CType(MyBase.Tables("courses"),coursesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecourses) Is Nothing) Then
                Me.tablecourses.InitVars
            End If
        End If
        Me.tablecoursestype = CType(MyBase.Tables("coursestype"),coursestypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoursestype) Is Nothing) Then
                Me.tablecoursestype.InitVars
            End If
        End If
        Me.tabledepartment = CType(MyBase.Tables("department"),departmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledepartment) Is Nothing) Then
                Me.tabledepartment.InitVars
            End If
        End If
        Me.tablefinancial_status = CType(MyBase.Tables("financial status"),financial_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinancial_status) Is Nothing) Then
                Me.tablefinancial_status.InitVars
            End If
        End If
        Me.tablemajor = CType(MyBase.Tables("major"),majorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemajor) Is Nothing) Then
                Me.tablemajor.InitVars
            End If
        End If
        Me.tableregcuorses = CType(MyBase.Tables("regcuorses"),regcuorsesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableregcuorses) Is Nothing) Then
                Me.tableregcuorses.InitVars
            End If
        End If
        Me.tablestudent = CType(MyBase.Tables("student"),studentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudent) Is Nothing) Then
                Me.tablestudent.InitVars
            End If
        End If
        Me.tablewarning = CType(MyBase.Tables("warning"),warningDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewarning) Is Nothing) Then
                Me.tablewarning.InitVars
            End If
        End If
        Me.relationFK_acadamic_situation_student = Me.Relations("FK_acadamic situation_student")
        Me.relationFK_convervion_student = Me.Relations("FK_convervion_student")
        Me.relationFK_courses_coursestype = Me.Relations("FK_courses_coursestype")
        Me.relationFK_department_college = Me.Relations("FK_department_college")
        Me.relationFK_financial_status_student = Me.Relations("FK_financial status_student")
        Me.relationFK_major_department = Me.Relations("FK_major_department")
        Me.relationFK_regcuorses_courses = Me.Relations("FK_regcuorses_courses")
        Me.relationFK_regcuorses_student = Me.Relations("FK_regcuorses_student")
        Me.relationFK_student_major = Me.Relations("FK_student_major")
        Me.relationFK_warning_student = Me.Relations("FK_warning_student")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "project_DataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/project_DataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableacadamic_situation = New acadamic_situationDataTable()
        MyBase.Tables.Add(Me.tableacadamic_situation)
        Me.tableadministrator = New administratorDataTable()
        MyBase.Tables.Add(Me.tableadministrator)
        Me.tablecollege = New collegeDataTable()
        MyBase.Tables.Add(Me.tablecollege)
        Me.tableconvervion = New convervionDataTable()
        MyBase.Tables.Add(Me.tableconvervion)
        Me.tablecourses = New coursesDataTable()
        MyBase.Tables.Add(Me.tablecourses)
        Me.tablecoursestype = New coursestypeDataTable()
        MyBase.Tables.Add(Me.tablecoursestype)
        Me.tabledepartment = New departmentDataTable()
        MyBase.Tables.Add(Me.tabledepartment)
        Me.tablefinancial_status = New financial_statusDataTable()
        MyBase.Tables.Add(Me.tablefinancial_status)
        Me.tablemajor = New majorDataTable()
        MyBase.Tables.Add(Me.tablemajor)
        Me.tableregcuorses = New regcuorsesDataTable()
        MyBase.Tables.Add(Me.tableregcuorses)
        Me.tablestudent = New studentDataTable()
        MyBase.Tables.Add(Me.tablestudent)
        Me.tablewarning = New warningDataTable()
        MyBase.Tables.Add(Me.tablewarning)
        Me.relationFK_acadamic_situation_student = New Global.System.Data.DataRelation("FK_acadamic situation_student", New Global.System.Data.DataColumn() {Me.tablestudent.stdnoColumn}, New Global.System.Data.DataColumn() {Me.tableacadamic_situation.stdnoColumn}, false)
        Me.Relations.Add(Me.relationFK_acadamic_situation_student)
        Me.relationFK_convervion_student = New Global.System.Data.DataRelation("FK_convervion_student", New Global.System.Data.DataColumn() {Me.tablestudent.stdnoColumn}, New Global.System.Data.DataColumn() {Me.tableconvervion.stdnoColumn}, false)
        Me.Relations.Add(Me.relationFK_convervion_student)
        Me.relationFK_courses_coursestype = New Global.System.Data.DataRelation("FK_courses_coursestype", New Global.System.Data.DataColumn() {Me.tablecoursestype.typenoColumn}, New Global.System.Data.DataColumn() {Me.tablecourses.typenoColumn}, false)
        Me.Relations.Add(Me.relationFK_courses_coursestype)
        Me.relationFK_department_college = New Global.System.Data.DataRelation("FK_department_college", New Global.System.Data.DataColumn() {Me.tablecollege.collenoColumn}, New Global.System.Data.DataColumn() {Me.tabledepartment.collenoColumn}, false)
        Me.Relations.Add(Me.relationFK_department_college)
        Me.relationFK_financial_status_student = New Global.System.Data.DataRelation("FK_financial status_student", New Global.System.Data.DataColumn() {Me.tablestudent.stdnoColumn}, New Global.System.Data.DataColumn() {Me.tablefinancial_status.stdnoColumn}, false)
        Me.Relations.Add(Me.relationFK_financial_status_student)
        Me.relationFK_major_department = New Global.System.Data.DataRelation("FK_major_department", New Global.System.Data.DataColumn() {Me.tabledepartment.depnoColumn}, New Global.System.Data.DataColumn() {Me.tablemajor.depnoColumn}, false)
        Me.Relations.Add(Me.relationFK_major_department)
        Me.relationFK_regcuorses_courses = New Global.System.Data.DataRelation("FK_regcuorses_courses", New Global.System.Data.DataColumn() {Me.tablecourses.cnoColumn}, New Global.System.Data.DataColumn() {Me.tableregcuorses.cnoColumn}, false)
        Me.Relations.Add(Me.relationFK_regcuorses_courses)
        Me.relationFK_regcuorses_student = New Global.System.Data.DataRelation("FK_regcuorses_student", New Global.System.Data.DataColumn() {Me.tablestudent.stdnoColumn}, New Global.System.Data.DataColumn() {Me.tableregcuorses.stdnoColumn}, false)
        Me.Relations.Add(Me.relationFK_regcuorses_student)
        Me.relationFK_student_major = New Global.System.Data.DataRelation("FK_student_major", New Global.System.Data.DataColumn() {Me.tablemajor.majornoColumn}, New Global.System.Data.DataColumn() {Me.tablestudent.majornoColumn}, false)
        Me.Relations.Add(Me.relationFK_student_major)
        Me.relationFK_warning_student = New Global.System.Data.DataRelation("FK_warning_student", New Global.System.Data.DataColumn() {Me.tablestudent.stdnoColumn}, New Global.System.Data.DataColumn() {Me.tablewarning.stdnoColumn}, false)
        Me.Relations.Add(Me.relationFK_warning_student)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeacadamic_situation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeadministrator() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecollege() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeconvervion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecourses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoursestype() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefinancial_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemajor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeregcuorses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializestudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializewarning() As Boolean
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
        Dim ds As project_DataDataSet = New project_DataDataSet()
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
    Partial Public Class acadamic_situationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnstdno As Global.System.Data.DataColumn
        
        Private columnsemester As Global.System.Data.DataColumn
        
        Private columnyears As Global.System.Data.DataColumn
        
        Private columnaccavg As Global.System.Data.DataColumn
        
        Private columnmajoravg As Global.System.Data.DataColumn
        
        Private columncurrlevel As Global.System.Data.DataColumn
        
        Private columnsiantaficdegree As Global.System.Data.DataColumn
        
        Private columnadjorning As Global.System.Data.DataColumn
        
        Private columnhonores As Global.System.Data.DataColumn
        
        Private columnstdstatus As Global.System.Data.DataColumn
        
        Private columngrade As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "acadamic situation"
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
        Public ReadOnly Property stdnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstdno
            End Get
        End Property
        
        Public Event acadamic_situationRowChanging As acadamic_situationRowChangeEventHandler
        
        Public Event acadamic_situationRowChanged As acadamic_situationRowChangeEventHandler
        
        Public Event acadamic_situationRowDeleting As acadamic_situationRowChangeEventHandler
        
        Public Event acadamic_situationRowDeleted As acadamic_situationRowChangeEventHandler
        
    End Class
    
End Class
