Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class adv_contantRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property path() As String
            Get
                Try 
                    Return CType(Me(Me.tableadv_contant.pathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'path' in table 'adv_contant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadv_contant.pathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text() As String
            Get
                Try 
                    Return CType(Me(Me.tableadv_contant.textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text' in table 'adv_contant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadv_contant.textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableadv_contant.type_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type_name' in table 'adv_contant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadv_contant.type_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property advertismentRow() As advertismentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_adv_contant_advertisment")),advertismentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_adv_contant_advertisment"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableadv_contant.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableadv_contant.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadv_idNull() As Boolean
            Return Me.IsNull(Me.tableadv_contant.adv_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadv_idNull()
            Me(Me.tableadv_contant.adv_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspathNull() As Boolean
            Return Me.IsNull(Me.tableadv_contant.pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpathNull()
            Me(Me.tableadv_contant.pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstextNull() As Boolean
            Return Me.IsNull(Me.tableadv_contant.textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettextNull()
            Me(Me.tableadv_contant.textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype_nameNull() As Boolean
            Return Me.IsNull(Me.tableadv_contant.type_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype_nameNull()
            Me(Me.tableadv_contant.type_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class advertismentRow
        Inherits Global.System.Data.DataRow
        
        Private tableadvertisment As advertismentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableadvertisment = CType(Me.Table,advertismentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adv_id() As Integer
            Get
                Return CType(Me(Me.tableadvertisment.adv_idColumn),Integer)
            End Get
            Set
                Me(Me.tableadvertisment.adv_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property create_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableadvertisment.create_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'create_date' in table 'advertisment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadvertisment.create_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no_day() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableadvertisment.no_dayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no_day' in table 'advertisment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadvertisment.no_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableadvertisment.subjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subject' in table 'advertisment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadvertisment.subjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_id() As Integer
            Get
                Return CType(Me(Me.tableadvertisment.source_idColumn),Integer)
            End Get
            Set
                Me(Me.tableadvertisment.source_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visible() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableadvertisment.visibleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visible' in table 'advertisment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadvertisment.visibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableadvertisment.typeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'advertisment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableadvertisment.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sourceRow() As sourceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_advertisment_source")),sourceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_advertisment_source"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscreate_dateNull() As Boolean
            Return Me.IsNull(Me.tableadvertisment.create_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcreate_dateNull()
            Me(Me.tableadvertisment.create_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno_dayNull() As Boolean
            Return Me.IsNull(Me.tableadvertisment.no_dayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno_dayNull()
            Me(Me.tableadvertisment.no_dayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubjectNull() As Boolean
            Return Me.IsNull(Me.tableadvertisment.subjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubjectNull()
            Me(Me.tableadvertisment.subjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvisibleNull() As Boolean
            Return Me.IsNull(Me.tableadvertisment.visibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvisibleNull()
            Me(Me.tableadvertisment.visibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableadvertisment.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableadvertisment.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getadv_contantRows() As adv_contantRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_adv_contant_advertisment")),adv_contantRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class capabilitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecapabilities As capabilitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecapabilities = CType(Me.Table,capabilitiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablecapabilities.idColumn),Integer)
            End Get
            Set
                Me(Me.tablecapabilities.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property device_id() As Integer
            Get
                Return CType(Me(Me.tablecapabilities.device_idColumn),Integer)
            End Get
            Set
                Me(Me.tablecapabilities.device_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Return CType(Me(Me.tablecapabilities.nameColumn),String)
            End Get
            Set
                Me(Me.tablecapabilities.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property value() As String
            Get
                Return CType(Me(Me.tablecapabilities.valueColumn),String)
            End Get
            Set
                Me(Me.tablecapabilities.valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property devicesRow() As devicesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_capabilities_devices")),devicesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_capabilities_devices"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class collegeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecollege As collegeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollege = CType(Me.Table,collegeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property college_id() As Integer
            Get
                Return CType(Me(Me.tablecollege.college_idColumn),Integer)
            End Get
            Set
                Me(Me.tablecollege.college_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollege.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'college' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecollege.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecollege.source_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'source_id' in table 'college' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecollege.source_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sourceRow() As sourceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_college_source")),sourceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_college_source"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablecollege.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablecollege.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issource_idNull() As Boolean
            Return Me.IsNull(Me.tablecollege.source_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsource_idNull()
            Me(Me.tablecollege.source_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetdeptRows() As deptRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_dept_college")),deptRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class deptRow
        Inherits Global.System.Data.DataRow
        
        Private tabledept As deptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledept = CType(Me.Table,deptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dept_id() As Integer
            Get
                Return CType(Me(Me.tabledept.dept_idColumn),Integer)
            End Get
            Set
                Me(Me.tabledept.dept_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledept.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'dept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledept.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property college_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledept.college_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'college_id' in table 'dept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledept.college_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property collegeRow() As collegeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_dept_college")),collegeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_dept_college"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tabledept.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tabledept.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscollege_idNull() As Boolean
            Return Me.IsNull(Me.tabledept.college_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcollege_idNull()
            Me(Me.tabledept.college_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class devicesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledevices As devicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledevices = CType(Me.Table,devicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabledevices.idColumn),Integer)
            End Get
            Set
                Me(Me.tabledevices.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xml_id() As String
            Get
                Return CType(Me(Me.tabledevices.xml_idColumn),String)
            End Get
            Set
                Me(Me.tabledevices.xml_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user_agent() As String
            Get
                Try 
                    Return CType(Me(Me.tabledevices.user_agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_agent' in table 'devices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledevices.user_agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fallback() As String
            Get
                Try 
                    Return CType(Me(Me.tabledevices.fallbackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fallback' in table 'devices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledevices.fallbackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actual_device_root() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledevices.actual_device_rootColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actual_device_root' in table 'devices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledevices.actual_device_rootColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuser_agentNull() As Boolean
            Return Me.IsNull(Me.tabledevices.user_agentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuser_agentNull()
            Me(Me.tabledevices.user_agentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfallbackNull() As Boolean
            Return Me.IsNull(Me.tabledevices.fallbackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfallbackNull()
            Me(Me.tabledevices.fallbackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isactual_device_rootNull() As Boolean
            Return Me.IsNull(Me.tabledevices.actual_device_rootColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setactual_device_rootNull()
            Me(Me.tabledevices.actual_device_rootColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcapabilitiesRows() As capabilitiesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_capabilities_devices")),capabilitiesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sourceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesource As sourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesource = CType(Me.Table,sourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_id() As Integer
            Get
                Return CType(Me(Me.tablesource.source_idColumn),Integer)
            End Get
            Set
                Me(Me.tablesource.source_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesource.source_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'source_name' in table 'source' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesource.source_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issource_nameNull() As Boolean
            Return Me.IsNull(Me.tablesource.source_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsource_nameNull()
            Me(Me.tablesource.source_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetadvertismentRows() As advertismentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_advertisment_source")),advertismentRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcollegeRows() As collegeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_college_source")),collegeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class user_groupRow
        Inherits Global.System.Data.DataRow
        
        Private tableuser_group As user_groupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuser_group = CType(Me.Table,user_groupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_id() As Integer
            Get
                Return CType(Me(Me.tableuser_group.group_idColumn),Integer)
            End Get
            Set
                Me(Me.tableuser_group.group_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableuser_group.group_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_name' in table 'user_group' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuser_group.group_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgroup_nameNull() As Boolean
            Return Me.IsNull(Me.tableuser_group.group_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_nameNull()
            Me(Me.tableuser_group.group_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetusersRows() As usersRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_users_user_group")),usersRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class usersRow
        Inherits Global.System.Data.DataRow
        
        Private tableusers As usersDataTable
        
    End Class
    
End Class
